' Builds and colours the smeta tree grid of the roll-up form and sets up the project task grid
' beside it. On load, LoadUASTS fills the smeta grid from the loaded documents, their chapters and
' the subcontractor list, then computes the header totals. Positions already linked to tasks are
' then coloured: every position in full mode, or only those recorded in RollUpTasksDS otherwise.
' MarkParentIfAllChildFromTheSameSmeta must run after the leaves are coloured, because it decides
' each parent's colour by reading its children's colours. SetBgColor locks a row and ClearBgColor
' unlocks it. The shared members LoadSubcon and CheckAndCreateSubcontractorRes work directly on
' the current project's resources.
Imports Microsoft.Office.Interop
Imports ConstructionProject.Smeta
Imports System.Data
Imports WinFrame
Imports ConstructionProject.Misc
Imports WinFrame.WinGrid.Specialized
Imports ConstructionProject.My.Resources
Imports ConstructionProject.DALREBEX_Constants

Partial Class SmetaRollUpManager
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so its events can be bound with Handles clauses.
    ''' </summary>
    Public WithEvents wgSmeta As WinFrame.WinGrid.WinGrid

    Private Sub SmetaRollUpManager_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The maximum size is the working area less 40 px in width and 100 px in height.
        Dim workingArea As System.Drawing.Rectangle = Screen.PrimaryScreen.WorkingArea
        Me.MaximumSize = New System.Drawing.Size(workingArea.Width - 40, workingArea.Height - 100)
        ' The minimum width scales the usable height by the current AutoScale width over 192. For
        ' example, a 1040 px working height with a scale width of 96 gives (1040-100)*96/192 = 470
        ' px.
        Me.MinimumSize = New System.Drawing.Size(CInt((workingArea.Height - 100) * CurrentAutoScaleDimensions.Width / 192.0F), 400)

        ' Centring runs after the size limits are applied, so it uses the clamped size.
        Me.CenterToParent()

        '======================================================================
        Me.wgSmeta.AllowGroupCollapse = True
        Me.wgSmeta.ShowTreeButtons = True
        Me.wgSmeta.ShowTreeLines = True
        Me.wgSmeta.AllowPaste = True
        Me.wgSmeta.CausesValidation = True
        Me.wgSmeta.ColumnClickBehavior = WinFrame.WinGrid.ColumnClickBehavior.Sort
        Me.wgSmeta.GridLines = WinFrame.WinGrid.GridLinesDisplayType.Both
        Me.wgSmeta.KeyboardEditMode = WinFrame.WinGrid.KeyboardEditMode.EditOnKeystrokeOrF2
        Me.wgSmeta.MouseEditMode = WinFrame.WinGrid.MouseEditMode.DoubleClick
        Me.wgSmeta.NullRepresentation = ""
        Me.wgSmeta.RowEditMode = WinFrame.WinGrid.RowEditMode.EditOnF2
        Me.wgSmeta.RowHighlightType = WinFrame.WinGrid.RowHighlightType.Row
        Me.wgSmeta.TabStop = True

        ' The smeta grid is filled and marked only when the loader is a UASTS; otherwise it stays
        ' empty.
        If TypeOf SmetaLoader Is UASTS Then
            LoadUASTS()
            ' In full mode, every position of every loaded document is marked. Otherwise only the
            ' positions listed in RollUpTasksDS are marked, and PjToRollUpDSupdate runs after
            ' that.
            If UASTS.CurPjLoadedMode = UASTS.LoadedMode.Full Then
                CheckAndMarkFullSmetaPositions()
            Else
                CheckAndMarkRolledUPsmPositions()
                PjToRollUpDSupdate()
            End If
        End If
        '======================================================================
        Me.wgProject.AllowGroupCollapse = True
        Me.wgProject.ShowTreeButtons = True
        Me.wgProject.ShowTreeLines = True
        Me.wgProject.AllowPaste = True
        Me.wgProject.CausesValidation = True
        Me.wgProject.ColumnClickBehavior = WinFrame.WinGrid.ColumnClickBehavior.None
        Me.wgProject.GridLines = WinFrame.WinGrid.GridLinesDisplayType.Both
        Me.wgProject.KeyboardEditMode = WinFrame.WinGrid.KeyboardEditMode.EditOnKeystrokeOrF2
        Me.wgProject.MouseEditMode = WinFrame.WinGrid.MouseEditMode.DoubleClick
        Me.wgProject.NullRepresentation = ""
        Me.wgProject.RowEditMode = WinFrame.WinGrid.RowEditMode.EditOnF2
        Me.wgProject.RowHighlightType = WinFrame.WinGrid.RowHighlightType.CurrentColumnOnly
        Me.wgProject.TabStop = True

        ' Fills the project grid starting from the project summary task.
        TskListload(CurPj.ProjectSummaryTask, wgProject)

        ' The toggle is checked for _OUT documents and unchecked for every other type, with
        ' matching text and tooltip.
        If ARPSDoc.DocSettings.SmetaType = Smeta.ESmetaType._OUT Then
            SmetaType.Text = messages.SMETA_CostOUTtype
            SmetaType.ToolTipText = messages.SMETA_CostOUTtypeToolTip
            SmetaType.Checked = True
        Else
            SmetaType.Text = messages.SMETA_CostINtype
            SmetaType.ToolTipText = messages.SMETA_CostINtypeToolTip
            SmetaType.Checked = False
        End If

    End Sub

    Private Sub LoadUASTS()
        ' The wait cursor is reset after the Try block, so it is restored even when loading fails.
        wgSmeta.Cursor = Cursors.WaitCursor
        wgSmeta.Rows.Clear()

        Dim UASTSdoc As ARPSDoc = Nothing
        Try
            ' DOCUMS rows of TIP "8" or "9" are handled before any document row is placed, and are
            ' passed with no parent.
            Dim DOCUMSRows = From doc In Smeta.UASTS.STS_DataSet.DOCUMS Where doc.TIP = "8" OrElse doc.TIP = "9"
            If DOCUMSRows.Any Then
                AddDOCUMSObjects(DOCUMSRows, Nothing)
            End If

            LoadSubcon(cbSubconValue)

            ' Documents are walked from the last index down to 0.
            For i = UASTS.STS_doc.Length - 1 To 0 Step -1
                UASTSdoc = UASTS.STS_doc(i)

                Dim rw As WinGrid.GridRow = wgSmeta.NewRow
                rw.SetCellValue(gcCode, UASTSdoc.DocDescr.DocName)
                rw.SetCellValue(gcSmTaskName, UASTSdoc.DocNo)
                ' IDs are upper-cased here and in the parent lookup below, so both sides compare
                ' strings of the same case.
                rw.SetCellValue(gcUASTS_ID, UASTSdoc.UASTS_DOCUMS_ID.ToString.ToUpper)
                rw.SetCellValue(gcUASTS_ParentRazdelID, UASTSdoc.UASTS_DOCUMS_ParetntID.ToString.ToUpper)
                rw.SetCellValue(gcSmetaID, UASTSdoc.UASTS_DOCUMS_ID.ToString.ToUpper)
                rw.SetCellValue(gcUASTS_TIP, UASTSdoc.UASTS_DOCUMS_TIP)

                ' A document whose parent ID matches an existing row is nested and expanded under
                ' it; otherwise it becomes a top-level row.
                Dim parentRow As WinGrid.GridRow = GetParentRowByID(UASTSdoc.UASTS_DOCUMS_ParetntID.ToString.ToUpper, wgSmeta.Rows)
                If parentRow IsNot Nothing Then
                    parentRow.NestedRows.Add(rw)
                    rw.Expanded = True
                Else
                    wgSmeta.Rows.Add(rw)
                End If

                ' Chapters are added in ascending Level order.
                For Each Chapter In UASTSdoc.Chapters.OrderBy(Function(x) x.Level)
                    AddChapterRow(rw, UASTSdoc, Chapter)
                Next
            Next

            ' Totals are read only after every document and chapter row exists.
            SetTotalCostsForTopLabels()

        Catch ex As Exception
            ' UASTSdoc still holds the document in progress, so the log names it. It says
            ' "NotAvailable" if the failure came before the first document.
            GlobalLogger.Log(String.Format("ERROR loading UA Smeta to SmetaRollUpManager, Smeta '{0}' , --> '{1}'",
                                           IIf(UASTSdoc IsNot Nothing, UASTSdoc.DocNo, "NotAvailable"), ex.Message),
                                           String.Format("{0}.{1}", System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString(), System.Reflection.MethodBase.GetCurrentMethod().Name),
                                           GlobalLogger.Messages.LogLevel.Debug, Nothing)
            ShowException(ex, String.Format("Failed to display Smeta {0}", IIf(UASTSdoc IsNot Nothing, UASTSdoc.DocNo, "NotAvailable")))
        End Try
        wgSmeta.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Fills the combo with subcontractor names: flagged, named, non-budget material resources of
    ''' the project, plus any document subcontractor names not already listed.
    ''' </summary>
    Friend Shared Sub LoadSubcon(cbSubconValue As ComboBox)
        Dim IsSubFlagAvl As Boolean = False
        Dim flag17_res As Long = 0

        ' Enterprise projects read the flag through a field constant looked up by name. If the
        ' lookup fails, the value is 0, and the code falls back to Res.Flag17.
        If (CurPj.Type = Microsoft.Office.Interop.MSProject.PjProjectType.pjProjectTypeEnterpriseCheckedOut OrElse
            CurPj.Type = Microsoft.Office.Interop.MSProject.PjProjectType.pjProjectTypeEnterpriseReadOnly) Then
            IsSubFlagAvl = True
            Try
                flag17_res = CurPj.Application.FieldNameToFieldConstant(DALREBEX_Constants.Flag17_Res, Microsoft.Office.Interop.MSProject.PjFieldType.pjResource)
            Catch ex As Exception
                flag17_res = 0
            End Try
        End If

        Try
            cbSubconValue.Items.Clear()
            For Each Res As Microsoft.Office.Interop.MSProject.Resource In CurPj.Resources
                ' Null, budget, unnamed and non-material resources are skipped.
                If Res IsNot Nothing AndAlso Not Res.Budget AndAlso Not String.IsNullOrEmpty(Res.Name) AndAlso
                    Res.Type = Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial Then
                    If IsSubFlagAvl AndAlso flag17_res <> 0 Then
                        Try
                            ' Only the texts "Да", "Yes" and "Так" count as set. A read failure on
                            ' one resource is swallowed so the loop goes on.
                            Select Case Res.GetField(flag17_res)
                                Case "Да", "Yes", "Так" : cbSubconValue.Items.Add(Res.Name)
                            End Select
                        Catch
                        End Try
                    Else
                        If Res.Flag17 Then cbSubconValue.Items.Add(Res.Name)
                    End If
                End If
            Next

            ' Each newly added name is selected. Because the loop runs backwards, the selection
            ' ends on the lowest-index document that added a new name: with new names A at 0 and B
            ' at 1, B is selected first, then A.
            For i = UASTS.STS_doc.Length - 1 To 0 Step -1
                Dim subconName = UASTS.STS_doc(i).DocDescr.UASTS_NAMEI
                If Not String.IsNullOrEmpty(subconName) AndAlso Not cbSubconValue.Items.Contains(subconName) Then
                    Dim ind As Integer = cbSubconValue.Items.Add(subconName)
                    cbSubconValue.SelectedItem = cbSubconValue.Items.Item(ind)
                End If
            Next
        Catch ex As Exception
            GlobalLogger.Log(String.Format("ERROR loading SubcotractorList to SmetaRollUpManager, --> '{0}'", ex.Message),
                             String.Format("{0}.{1}", System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString, System.Reflection.MethodBase.GetCurrentMethod().Name),
                             GlobalLogger.Messages.LogLevel.Debug, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the project resource with exactly this name, or creates a subcontractor resource
    ''' with that name. Returns Nothing for an empty name.
    ''' </summary>
    Friend Shared Function CheckAndCreateSubcontractorRes(Name As String) As Microsoft.Office.Interop.MSProject.Resource
        Dim tmpRes As Microsoft.Office.Interop.MSProject.Resource = Nothing

        If String.IsNullOrEmpty(Name) Then Return Nothing
        Try
            For Each Res As Microsoft.Office.Interop.MSProject.Resource In CurPj.Resources
                If Res.Name = Name Then
                    tmpRes = Res
                    ' Exit Try leaves the block at once, so a found resource is returned without
                    ' creating a new one.
                    Exit Try
                End If
            Next

            Dim AllSubcons = From doc In Smeta.UASTS.STS_doc Where doc.DocDescr.UASTS_NAMEI = Name
            ' The flag is held False while the resource is created and edited, and set back True
            ' on both the success and the failure path.
            ResBeforeChangeEventAllow = False
            tmpRes = CurPj.Resources.Add(Name)
            ' The first document naming this subcontractor supplies the code, Text25 and e-mail
            ' address.
            If AllSubcons.Any Then
                Dim Tst_OKPTI As String = AllSubcons.First.DocDescr.UASTS_OKPOI
                Dim Tst_MAILI As String = AllSubcons.First.DocDescr.UASTS_MAILI
                Dim Tst_IDDC As String = AllSubcons.First.DocDescr.UASTS_IDDC
                tmpRes.Code = Tst_OKPTI
                tmpRes.Text25 = Tst_IDDC
                tmpRes.EMailAddress = Tst_MAILI
            End If
            Dim UAsubcon As ARPSDoc = Smeta.UASTS.STS_doc.FirstOrDefault(Function(s) s.DocDescr.UASTS_NAMEI = Name)

            ' Flag17 set True is what LoadSubcon checks when it does not use the enterprise field
            ' lookup.
            tmpRes.Type = Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial
            tmpRes.MaterialLabel = String.Empty
            tmpRes.Flag17 = True
            tmpRes.Group = DefaultSubconGroup
            ResBeforeChangeEventAllow = True
        Catch ex As Exception
            ' On failure the result may be Nothing, or a resource that is only partly set up.
            ResBeforeChangeEventAllow = True
        End Try

        Return tmpRes
    End Function

    ''' <summary>
    ''' Marks every position of every document with one fixed colour, then colours the parents.
    ''' </summary>
    Private Sub CheckAndMarkFullSmetaPositions()
        Dim color = Drawing.ColorTranslator.FromHtml("#FFE9E6BA")
        For docIdx = 0 To UASTS.STS_doc.Count - 1
            For Each pos In UASTS.STS_doc(docIdx).Positions
                CheckAndMarkPositions(pos.Value.UASTS_ID, color, wgSmeta.Rows)
            Next
        Next

        MarkParentIfAllChildFromTheSameSmeta(color, wgSmeta.Rows)
    End Sub

    ''' <summary>
    ''' Each roll-up task that has a matching info row marks its position in that info's colour.
    ''' Tasks without info are skipped. The parent pass then runs once per distinct colour.
    ''' </summary>
    Private Sub CheckAndMarkRolledUPsmPositions()
        Dim bgcolor As Drawing.Color
        Dim listOfSmetasColors As New List(Of Drawing.Color)

        If RollUpTasksDS IsNot Nothing Then
            For Each RollUpTask In RollUpTasksDS.RollUpTasks
                Dim RollUpTaskInfo = RollUpTasksDS.RollUpTaskInfo.FindBypjTaskUID(RollUpTask.pjTaskUID)
                If RollUpTaskInfo IsNot Nothing Then
                    bgcolor = Drawing.ColorTranslator.FromHtml(RollUpTaskInfo.Color)
                    CheckAndMarkPositions(RollUpTask.smTaskUID, bgcolor, wgSmeta.Rows)
                    If Not listOfSmetasColors.Contains(bgcolor) Then listOfSmetasColors.Add(bgcolor)
                End If
            Next
        End If

        For Each pcolor In listOfSmetasColors
            MarkParentIfAllChildFromTheSameSmeta(pcolor, wgSmeta.Rows)
        Next
    End Sub

    ''' <summary>
    ''' Does a depth-first search of leaves for gcUASTS_ID equal to smTaskUID; parent rows are never
    ''' matched. Exit Sub ends only the current level, so outer levels go on to search later sibling
    ''' branches.
    ''' </summary>
    Private Sub CheckAndMarkPositions(smTaskUID As String, bgColor As Drawing.Color, smetaRows As WinGrid.GridRowCollection)
        For Each rw As WinGrid.GridRow In smetaRows
            If rw.HasRows Then
                CheckAndMarkPositions(smTaskUID, bgColor, rw.NestedRows)
            Else
                If rw.GetCellValue(gcUASTS_ID) = smTaskUID Then
                    SetBgColor(rw, bgColor)
                    Exit Sub
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Returns how many rows at this level carry bgColor. A parent is coloured when that count,
    ''' taken from its children, equals its child count. For example, with 3 leaves of which 2 are
    ''' coloured, it returns 2 and the parent stays uncoloured. With all 3 coloured, the parent is
    ''' coloured and counts 1 toward its own parent.
    ''' </summary>
    Private Function MarkParentIfAllChildFromTheSameSmeta(bgColor As Drawing.Color, smetaRows As WinGrid.GridRowCollection) As Integer
        Dim childFromTheSameSmeta As Integer = 0
        Dim countMainNodes As Integer = 0

        For Each rw As WinGrid.GridRow In smetaRows
            If rw.HasRows Then
                countMainNodes = 0
                countMainNodes = MarkParentIfAllChildFromTheSameSmeta(bgColor, rw.NestedRows)
                If countMainNodes = rw.NestedRows.Count Then
                    SetBgColor(rw, bgColor)
                    childFromTheSameSmeta += 1
                End If
            Else
                If rw.FirstVisibleCell.BackColor = bgColor Then
                    childFromTheSameSmeta += 1
                End If
            End If
        Next

        Return childFromTheSameSmeta
    End Function

    ''' <summary>
    ''' Post-order: all descendants are coloured before the row itself.
    ''' </summary>
    Private Sub MarkPosAndChild(rw As WinGrid.GridRow, bgColor As Drawing.Color)
        If rw.HasRows Then
            For Each childRow In rw.NestedRows
                MarkPosAndChild(childRow, bgColor)
            Next
        End If

        SetBgColor(rw, bgColor)
    End Sub

    ''' <summary>
    ''' Every cell gets the background and dark gray text. The row ends unchecked and not editable.
    ''' </summary>
    Private Sub SetBgColor(rw As WinGrid.GridRow, bgColor As Drawing.Color)
        For Each cl As WinGrid.GridColumn In wgSmeta.Columns
            rw.Cells(cl.Index).BackColor = bgColor
            rw.Cells(cl.Index).ForeColor = Drawing.Color.DarkGray
            rw.Checked = False
            rw.AllowEditing = False
        Next
    End Sub

    ''' <summary>
    ''' Resets rows at every depth, parents before their children.
    ''' </summary>
    Private Sub ClearAllPositions(smetaRows As WinGrid.GridRowCollection)
        For Each rw As WinGrid.GridRow In smetaRows
            If rw.HasRows Then
                ClearBgColor(rw)
                ClearAllPositions(rw.NestedRows)
            Else
                ClearBgColor(rw)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Unchecks the row through CheckUnCheckRow first, then makes the background transparent and
    ''' the row editable again.
    ''' </summary>
    Private Sub ClearBgColor(rw As WinGrid.GridRow)
        CheckUnCheckRow(rw, False)
        For Each cl As WinGrid.GridColumn In wgSmeta.Columns
            rw.Cells(cl.Index).BackColor = Drawing.Color.Transparent
            rw.Checked = False
            rw.AllowEditing = True
        Next
    End Sub

    ''' <summary>
    ''' Only top-level rows are summed, so the totals depend on the amounts rolled up into them.
    ''' </summary>
    Private Sub SetTotalCostsForTopLabels()
        Dim CostTotal As Double = 0
        Dim EquipCostTotal As Double = 0
        Dim OtherCostsTotal As Double = 0

        For Each rw As WinGrid.GridRow In wgSmeta.Rows
            CostTotal += rw.GetCellValue(gcCost)
            EquipCostTotal += rw.GetCellValue(gcEquipCost)
            OtherCostsTotal += rw.GetCellValue(gcOtherCosts)
        Next

        lbCostTotalValue.Text = Format(CostTotal, PPInterop.FormatCurrency)
        lbEquipCostTotalValue.Text = Format(EquipCostTotal, PPInterop.FormatCurrency)
    End Sub

    ''' <summary>
    ''' Adds the child amounts to this row and to each ancestor up to the root. For example, a cost
    ''' of 100 under a section under a document raises both the section and the document by 100.
    ''' </summary>
    Private Sub AddCostsToParents(parentRow As WinGrid.GridRow, chCost As Double, chEquipCost As Double, chOtherCost As Double)
        If parentRow Is Nothing Then Exit Sub

        parentRow.SetCellValue(gcCost, parentRow.GetCellValue(gcCost) + chCost)
        parentRow.SetCellValue(gcEquipCost, parentRow.GetCellValue(gcEquipCost) + chEquipCost)
        parentRow.SetCellValue(gcOtherCosts, parentRow.GetCellValue(gcOtherCosts) + chOtherCost)

        Dim newParentRow As WinGrid.GridRow = parentRow.ParentRow

        If newParentRow IsNot Nothing Then
            AddCostsToParents(newParentRow, chCost, chEquipCost, chOtherCost)
        End If

    End Sub

End Class
