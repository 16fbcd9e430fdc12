' Shows the smeta rows checked in a parent grid in a grid of its own and, on OK, inserts them into
' Microsoft Project right below a given task. The rows are either rolled up into one task or
' copied as a nested task tree. The constructor collects the checked rows and copies the source
' columns. Load then clones the rows, sums their costs and fills the measure and subcontractor
' lists. The roll-up path prices one task from the summed cost, while the other path builds cached
' savers per smeta document and recreates groups and positions. Both paths record links from smeta
' row IDs to Project task UIDs in RollUpTasksDS and assign the subcontractor through
' AssignSubcontractor.
Imports WinFrame.WinGrid
Imports ConstructionProject.Smeta
Imports Microsoft.Office.Interop.MSProject
Imports ConstructionProject.SmetaRollUpManager

Public Class RollUpSelector
    ''' <summary>
    ''' Rows checked in the source grid, gathered by GetSelectedSmetadRows in the constructor and
    ''' cloned into wgSelSmetaRows on Load.
    ''' </summary>
    Public SeltdSmetaRows As New List(Of GridRow)
    ''' <summary>
    ''' New tasks are placed relative to this task: its ID plus an offset gives the insert position,
    ''' and its OutlineLevel is the base for nesting.
    ''' </summary>
    Dim TaskToInsertIn As Task
    ''' <summary>
    ''' Running totals over the top-level rows, filled once on Load. chCost is also the price the
    ''' rolled-up task receives in SetSMRTask and the Cost stored in its info row.
    ''' </summary>
    Dim chCost As Double = 0
    Dim chEquipCost As Double = 0
    Dim chOtherCost As Double = 0

    ''' <summary>
    ''' Parent form found from the source grid. Its Savers dictionary caches savers keyed by
    ''' SmetaID, so the no-roll-up path reuses them.
    ''' </summary>
    Dim pForm As SmetaRollUpManager = Nothing

    ''' <summary>
    ''' Both arguments are required: if either one is Nothing, InitializeComponent is not called and
    ''' no rows or columns are collected. Rows are gathered before columns are copied, and both must
    ''' be done before Load clones rows by column index.
    ''' </summary>
    Public Sub New(ByVal tsk As Task, ByVal smtGrid As WinGrid)

        ' Этот вызов является обязательным для конструктора.
        If tsk IsNot Nothing AndAlso smtGrid IsNot Nothing Then
            InitializeComponent()
            pForm = smtGrid.FindForm
            TaskToInsertIn = tsk
            GetSelectedSmetadRows(smtGrid.Rows)
            CopyColumnsFrom(smtGrid)
        End If
        ' Добавьте все инициализирующие действия после вызова InitializeComponent().
    End Sub

    ''' <summary>
    ''' Rebuilds each source column in wgSelSmetaRows in the same order, keeping header, width,
    ''' binding name, visibility, alignment and, for double columns, the number format. The order
    ''' matters because BuildRow copies cells by index and later code looks columns up by names such
    ''' as "Cost" or "SmetaID".
    ''' </summary>
    Private Sub CopyColumnsFrom(ByVal smtGrid As WinGrid)
        'удаляем все столбцы, подтягиваем в WinGrid столбцы со smtGrid
        For Each col As GridColumn In smtGrid.Columns

            Dim newCol As GridColumn
            If TypeOf col Is Specialized.GridDoubleColumn Then
                newCol = New Specialized.GridDoubleColumn(col.HeaderText, col.Width)
                CType(newCol, Specialized.GridDoubleColumn).DataFormatString = CType(col, Specialized.GridDoubleColumn).DataFormatString
            Else
                newCol = New GridColumn(col.HeaderText, col.Width)
            End If

            newCol.DataPropertyName = col.DataPropertyName
            newCol.Visible = col.Visible
            newCol.CellHorizontalAlignment = col.CellHorizontalAlignment
            wgSelSmetaRows.Columns.Add(newCol)
        Next col
    End Sub

    ''' <summary>
    ''' Walks the tree depth first. A checked row is taken whole and its children are not searched,
    ''' since BuildRow later copies its nested rows. An unchecked row with children is searched
    ''' recursively, so an unchecked chapter with two checked positions yields those two positions
    ''' as separate top-level entries.
    ''' </summary>
    Private Sub GetSelectedSmetadRows(ByVal smtRows As GridRowCollection)

        For Each row As GridRow In smtRows
            If row.Checked Then
                SeltdSmetaRows.Add(row)
            ElseIf row.HasRows Then
                GetSelectedSmetadRows(row.NestedRows)
            Else
                If row.Checked Then SeltdSmetaRows.Add(row)
            End If
        Next row
    End Sub

    ''' <summary>
    ''' Configures the grid, then clones the selected rows, and only then sums the costs, because
    ''' SetTotalCostsForTopLabels reads the cloned rows.
    ''' </summary>
    Private Sub RollUpSelector_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CenterToParent()
        wgSelSmetaRows.AllowGroupCollapse = True
        wgSelSmetaRows.ShowTreeButtons = True
        wgSelSmetaRows.ShowTreeLines = True
        wgSelSmetaRows.AllowPaste = False
        wgSelSmetaRows.CausesValidation = True
        wgSelSmetaRows.ColumnClickBehavior = ColumnClickBehavior.SmartSort
        wgSelSmetaRows.GridLines = GridLinesDisplayType.Vertical Or GridLinesDisplayType.Horizontal
        wgSelSmetaRows.KeyboardEditMode = KeyboardEditMode.NextColumn
        wgSelSmetaRows.MouseEditMode = MouseEditMode.DoubleClick
        wgSelSmetaRows.NullRepresentation = ""
        wgSelSmetaRows.RowEditMode = RowEditMode.CellRowSwitch
        wgSelSmetaRows.RowHighlightType = RowHighlightType.EntireRow

        ' The second column becomes the tree column, and its value in the first row also seeds the
        ' task name below.
        wgSelSmetaRows.PrimaryColumn = wgSelSmetaRows.Columns(1)
        For Each r As GridRow In SeltdSmetaRows
            Dim newRow = BuildRow(r)
            wgSelSmetaRows.Rows.Add(newRow)
        Next r
        SetTotalCostsForTopLabels()

        LoadML()
        ' The subcontractor list is filled only when no default subcontractor exists; when a
        ' default exists, the OK paths use it and ignore cboxSubcon.
        If Smeta.UASTS.SubcontractorByDefault Is Nothing Then
            LoadSubcon(cboxSubcon)
        End If
        ' With no rows, the task name box stays empty.
        If wgSelSmetaRows.Rows.Count > 0 Then
            tbTaskName.Text = wgSelSmetaRows.Rows(0).GetCellValue(wgSelSmetaRows.PrimaryColumn)
            tbTaskName.Select()
        End If

    End Sub


    ''' <summary>
    ''' Fills cbML from the Project value list of custom field Text30, reading items 1, 2, 3 and
    ''' onward until the call throws. The exception is the only way out of the loop, so a list of n
    ''' items costs n+1 calls. The first item equal to one of the three listed strings becomes the
    ''' default selection.
    ''' </summary>
    Private Sub LoadML()
        Dim MLvalue As String
        Dim ppapp As Microsoft.Office.Interop.MSProject.Application = CurPj.Application
        Dim vvl As Integer = 1
        Dim DefaultiItem As Integer
        Dim GoOut As Boolean = False
        Do
            Try
                MLvalue = ppapp.CustomFieldValueListGetItem(Microsoft.Office.Interop.MSProject.PjCustomField.pjCustomTaskText30, Microsoft.Office.Interop.MSProject.PjValueListItem.pjValueListValue, vvl)
                Dim ind As Integer = cbML.Items.Add(MLvalue)
                If DefaultiItem.Equals(0) Then
                    If MLvalue = "штук" OrElse MLvalue = "шт." OrElse MLvalue = "компл" Then
                        DefaultiItem = ind
                    End If
                End If
                vvl += 1
            Catch ex As Exception
                GoOut = True
            End Try
        Loop Until GoOut


        If DefaultiItem > 0 Then cbML.SelectedIndex = DefaultiItem
    End Sub


    ''' <summary>
    ''' Recursively clones a row and its nested rows into new rows of wgSelSmetaRows, copying cell
    ''' values by position. The new row's cell count drives the loop, so this relies on
    ''' CopyColumnsFrom having produced matching columns.
    ''' </summary>
    Private Function BuildRow(ByVal r As GridRow) As GridRow
        Dim newRow As GridRow = wgSelSmetaRows.NewRow
        For j As Integer = 0 To newRow.Cells.Count - 1
            newRow.Cells(j).SetValue(r.Cells(j).GetValue)
        Next
        If r.HasRows Then
            For Each d As GridRow In r.NestedRows
                newRow.NestedRows.Add(BuildRow(d))
            Next
        End If
        Return newRow
    End Function

    ''' <summary>
    ''' Adds Cost, EquipCost and OtherCost of the top-level rows only into the class totals; nested
    ''' rows are not added on their own. Because the totals accumulate in fields, this runs once,
    ''' from Load.
    ''' </summary>
    Private Sub SetTotalCostsForTopLabels()
        For Each strow As GridRow In wgSelSmetaRows.Rows
            chCost += strow.GetCellValue(wgSelSmetaRows.Columns("Cost"))
            chEquipCost += strow.GetCellValue(wgSelSmetaRows.Columns("EquipCost"))
            chOtherCost += strow.GetCellValue(wgSelSmetaRows.Columns("OtherCost"))
        Next
        ' Only the cost and equipment totals are shown, both in the currency format from
        ' PPInterop.
        lbCostTotalValue.Text = Format(chCost, PPInterop.FormatCurrency())
        lbEquipCostTotalValue.Text = Format(chEquipCost, PPInterop.FormatCurrency())
    End Sub

    Private Sub btCancel_Click(sender As Object, e As EventArgs) Handles btCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' FV and ML are read only by the roll-up path, so they are disabled while the no-roll-up
    ''' option is checked.
    ''' </summary>
    Private Sub rbNoRollUp_CheckedChanged(sender As Object, e As EventArgs) Handles rbNoRollUp.CheckedChanged
        tbFV.Enabled = Not rbNoRollUp.Checked
        cbML.Enabled = Not rbNoRollUp.Checked
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the combo, so a typed measure is checked, and added if accepted,
    ''' before OK is pressed.
    ''' </summary>
    Private Sub cbML_Validated(sender As Object, e As EventArgs) Handles cbML.Validated
        CheckAndAddML(cbML.Text)
    End Sub
    ''' <summary>
    ''' Passes the text to CheckAndAddMeasure for the current project. On success the list is
    ''' reloaded so the added value appears and is reselected; on failure the text is cleared and a
    ''' warning is shown. btOK_Click calls it again, and its result gates the roll-up path.
    ''' </summary>
    Private Function CheckAndAddML(ByVal text As String) As Boolean
        Dim newMLparse As String = text
        If DALREBEX_Main.CheckAndAddMeasure(newMLparse, DALREBEX_Main.CurPj) Then
            cbML.Items.Clear()
            LoadML()
            cbML.SelectedItem = newMLparse
            Return True
        Else
            cbML.Text = ""
            MsgBox(My.Resources.DALREBEXLoc_messages.WrongML, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "!")
            Return False

        End If

    End Function

    ''' <summary>
    ''' Dragging out of the grid is offered only in roll-up mode. The payload is the grid's selected
    ''' element collection, which the three drop targets below unpack.
    ''' </summary>
    Private Sub wgSelSmetaRows_ItemDrag(sender As Object, e As ItemDragEventArgs) Handles wgSelSmetaRows.ItemDrag
        If rbRollUp.Checked Then wgSelSmetaRows.DoDragDrop(wgSelSmetaRows.SelectedElements, DragDropEffects.Copy)

    End Sub

    ''' <summary>
    ''' Accepts a drop only when exactly one cell is dragged, roll-up is on, and the cell's column
    ''' is bound to ML. When roll-up is off, the effect is left unset.
    ''' </summary>
    Private Sub cbML_DragEnter(sender As Object, e As DragEventArgs) Handles cbML.DragEnter
        Dim Coll As SelectedElementCollection = DirectCast(e.Data.GetData(GetType(SelectedElementCollection)), SelectedElementCollection)
        If Coll IsNot Nothing AndAlso Coll.Count = 1 Then
            If rbRollUp.Checked Then
                Dim GCell As GridCell = DirectCast(Coll(0), GridCell)
                If GCell.ParentColumn.DataPropertyName = "ML" Then
                    e.Effect = DragDropEffects.Copy
                Else
                    e.Effect = DragDropEffects.None
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Repeats the DragEnter checks and copies the dropped cell value into the combo text; the
    ''' value is checked as a measure when the combo is validated.
    ''' </summary>
    Private Sub cbML_DragDrop(sender As Object, e As DragEventArgs) Handles cbML.DragDrop
        Dim Coll As SelectedElementCollection = DirectCast(e.Data.GetData(GetType(SelectedElementCollection)), SelectedElementCollection)
        If Coll.Count = 1 Then
            If rbRollUp.Checked Then
                Dim GCell As GridCell = DirectCast(Coll(0), GridCell)
                If GCell.ParentColumn.DataPropertyName = "ML" Then
                    cbML.Text = GCell.GetValue
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same acceptance rule as for cbML, applied to cells of the FV column.
    ''' </summary>
    Private Sub tbFV_DragEnter(sender As Object, e As DragEventArgs) Handles tbFV.DragEnter
        Dim Coll As SelectedElementCollection = DirectCast(e.Data.GetData(GetType(SelectedElementCollection)), SelectedElementCollection)
        If Coll IsNot Nothing AndAlso Coll.Count = 1 Then
            If rbRollUp.Checked Then
                Dim GCell As GridCell = DirectCast(Coll(0), GridCell)
                If GCell.ParentColumn.DataPropertyName = "FV" Then
                    e.Effect = DragDropEffects.Copy
                Else
                    e.Effect = DragDropEffects.None
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Copies the dropped FV value as text; whether it parses is checked only on OK.
    ''' </summary>
    Private Sub tbFV_DragDrop(sender As Object, e As DragEventArgs) Handles tbFV.DragDrop
        Dim Coll As SelectedElementCollection = DirectCast(e.Data.GetData(GetType(SelectedElementCollection)), SelectedElementCollection)
        If Coll.Count = 1 Then
            If rbRollUp.Checked Then
                Dim GCell As GridCell = DirectCast(Coll(0), GridCell)
                If GCell.ParentColumn.DataPropertyName = "FV" Then
                    tbFV.Text = GCell.GetValue
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same acceptance rule, applied to the SmTaskName column.
    ''' </summary>
    Private Sub tbTaskName_DragEnter(sender As Object, e As DragEventArgs) Handles tbTaskName.DragEnter
        Dim Coll As SelectedElementCollection = DirectCast(e.Data.GetData(GetType(SelectedElementCollection)), SelectedElementCollection)
        If Coll IsNot Nothing AndAlso Coll.Count = 1 Then
            If rbRollUp.Checked Then
                Dim GCell As GridCell = DirectCast(Coll(0), GridCell)
                If GCell.ParentColumn.DataPropertyName = "SmTaskName" Then
                    e.Effect = DragDropEffects.Copy
                Else
                    e.Effect = DragDropEffects.None
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies the dropped name into the box that names the new top task on both paths.
    ''' </summary>
    Private Sub tbTaskName_DragDrop(sender As Object, e As DragEventArgs) Handles tbTaskName.DragDrop
        Dim Coll As SelectedElementCollection = DirectCast(e.Data.GetData(GetType(SelectedElementCollection)), SelectedElementCollection)
        If Coll.Count = 1 Then
            If rbRollUp.Checked Then
                Dim GCell As GridCell = DirectCast(Coll(0), GridCell)
                If GCell.ParentColumn.DataPropertyName = "SmTaskName" Then
                    tbTaskName.Text = GCell.GetValue
                End If
            End If
        End If

    End Sub

    Private Sub btAddRes_Click(sender As Object, e As EventArgs) Handles btAddRes.Click

    End Sub

    ''' <summary>
    ''' All task inserts run inside one undo transaction, so one undo in Project removes the whole
    ''' batch. The transaction is closed on the validation-failure paths and on a failure too.
    ''' </summary>
    Private Sub btOK_Click(sender As Object, e As EventArgs) Handles btOK.Click
        ' Stays True on the no-roll-up path and after a roll-up; any failed check clears it, so
        ' the dialog stays open for correction.
        Dim NewTaskInserted As Boolean = True
        Dim UndoTransID As Guid = Guid.NewGuid
        CurPj.Application.OpenUndoTransaction(My.Resources.DALREBEXLoc_strings.undo_SmetaAddedTasks, UndoTransID)
        Try
            If rbRollUp.Checked Then
                Dim ItemsRolls As Double
                ' Checks run in order: FV must parse, then must be non-zero, then ML must be
                ' non-empty and accepted by CheckAndAddML. Each failure shows its own message.
                If Double.TryParse(tbFV.Text, ItemsRolls) Then
                    If Not ItemsRolls.Equals(0) Then
                        If Not String.IsNullOrEmpty(cbML.Text) AndAlso CheckAndAddML(cbML.Text) Then
                            If RollUpTasksDS Is Nothing Then RollUpTasksDS = New UASTSdsRollUp
                            ' The rolled-up task goes at ID + 1, directly below the chosen task;
                            ' for example, with the chosen task at ID 12 it becomes ID 13.
                            Dim inewTask = CurPj.Tasks.Add(tbTaskName.Text, TaskToInsertIn.ID + 1)

                            ' A failure here is reported and logged, but the info row is still
                            ' written and the dialog still closes.
                            If Not SetSMRTask(inewTask) Then
                                MsgBox(My.Resources.DALREBEXLoc_messages.SMETA_RollUp_FailedCreateSMR, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                                GlobalLogger.Log(String.Format("ERROR creating SMR type for task '{0}' !", inewTask.Name), $"{System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString()}.{System.Reflection.MethodBase.GetCurrentMethod().Name}", GlobalLogger.Messages.LogLevel.Debug, Nothing)
                            End If

                            Dim infoNTRow As UASTSdsRollUp.RollUpTaskInfoRow
                            ' Reuses the info row for this task's UniqueID if one exists, so this
                            ' code writes at most one RollUpTaskInfo row per Project task.
                            Dim ch = RollUpTasksDS.RollUpTaskInfo.Where(Function(r) r.pjTaskUID = inewTask.UniqueID)
                            If Not ch.Any Then
                                infoNTRow = RollUpTasksDS.RollUpTaskInfo.NewRollUpTaskInfoRow
                                infoNTRow.pjTaskUID = inewTask.UniqueID
                                RollUpTasksDS.RollUpTaskInfo.AddRollUpTaskInfoRow(infoNTRow)
                            Else
                                infoNTRow = ch.First
                            End If

                            infoNTRow.Name = inewTask.Name
                            infoNTRow.FV = ItemsRolls
                            infoNTRow.ML = cbML.Text
                            ' Rolled-up tasks get a random light color from
                            ' GetNextBackGroundColor, while positions get a fixed one in
                            ' AddRefToUASTSRollUpDS.
                            infoNTRow.Color = GetNextBackGroundColor()
                            infoNTRow.Cost = chCost
                            infoNTRow.RolledUP = True
                            ' Links every leaf smeta row of the dialog grid to this task's UID.
                            AddRollUpTasksRows(wgSelSmetaRows.Rows, infoNTRow)

                        Else
                            MsgBox(My.Resources.DALREBEXLoc_messages.WrongML, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                            NewTaskInserted = False
                        End If
                    Else
                        MsgBox(My.Resources.DALREBEXLoc_messages.FVcouldNotBeZero, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                        tbFV.Select()
                        NewTaskInserted = False
                    End If
                Else
                    MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_FV, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                    tbFV.Select()
                    NewTaskInserted = False
                End If
            Else
                'rbNoRollUp.Checked
                NoRollUpProcessing()
            End If
        Finally
            CurPj.Application.CloseUndoTransaction()
        End Try
        If NewTaskInserted Then
            DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Walks the dialog grid depth first and, for each leaf, points its RollUpTasks row, keyed by
    ''' UASTS_ID, at the rolled-up task. An existing row for that ID is moved rather than
    ''' duplicated, so rolling a row up again re-links it to the newest task.
    ''' </summary>
    Private Sub AddRollUpTasksRows(ByVal rows As GridRowCollection, ByVal pjtaskRow As UASTSdsRollUp.RollUpTaskInfoRow)
        For Each row As GridRow In rows
            If row.HasRows Then
                AddRollUpTasksRows(row.NestedRows, pjtaskRow)
            Else
                Dim UASTS_ID As String = CStr(row.GetCellValue(wgSelSmetaRows.Columns("UASTS_ID")))
                Dim rrows = RollUpTasksDS.RollUpTasks.Where(Function(r) r.smTaskUID = UASTS_ID)
                Dim msprow As UASTSdsRollUp.RollUpTasksRow
                If Not rrows.Any Then
                    msprow = RollUpTasksDS.RollUpTasks.NewRollUpTasksRow
                    msprow.smTaskUID = UASTS_ID
                    RollUpTasksDS.RollUpTasks.AddRollUpTasksRow(msprow)
                Else
                    msprow = rrows.First
                End If
                msprow.pjTaskUID = pjtaskRow.pjTaskUID
                msprow.SmetaID = CStr(row.GetCellValue(wgSelSmetaRows.Columns("SmetaID")))

            End If
        Next row
    End Sub

    ''' <summary>
    ''' Inserts a summary task directly below the chosen task and recreates the selected tree under
    ''' it. Savers are created first because AddSelectedsmTasksAsIs looks up each SmetaID in
    ''' pForm.Savers. CalculateProject runs last so Project recomputes after all inserts.
    ''' </summary>
    Private Sub NoRollUpProcessing()
        Dim newTask As Microsoft.Office.Interop.MSProject.Task = CurPj.Tasks.Add(tbTaskName.Text, TaskToInsertIn.ID + 1)
        ' Marks the summary with a fixed prefix plus the smeta project ID, the counterpart of the
        ' "RolledUpFrom_" mark set by SetSMRTask.
        newTask.Text19 = String.Format("{0}{1}", "FullSetFrom_", Smeta.UASTS.STS_ProjectID)

        CreateARPStoMSPsavers(wgSelSmetaRows.Rows, newTask)
        AddSelectedsmTasksAsIs(wgSelSmetaRows.Rows, newTask)
        CurPj.Application.CalculateProject()
    End Sub

    ''' <summary>
    ''' Creates one saver per distinct SmetaID found on leaf rows, but only when STS_doc has a
    ''' document with that ID, and caches it on the parent form. A document already in pForm.Savers
    ''' is reused, and a SmetaID that matches no document gets no saver.
    ''' </summary>
    Private Sub CreateARPStoMSPsavers(ByVal rows As GridRowCollection, ByVal topTask As Task)
        If pForm.Savers Is Nothing Then pForm.Savers = New Dictionary(Of Guid, Smeta.ARPStoMSPsaver)
        For Each row As GridRow In rows
            If row.HasRows Then
                CreateARPStoMSPsavers(row.NestedRows, topTask)
            Else
                Dim SmetaID As Guid = New Guid(row.GetCellValue(wgSelSmetaRows.Columns("SmetaID")).ToString)
                If Not pForm.Savers.ContainsKey(SmetaID) Then
                    Dim sqlres = Smeta.UASTS.STS_doc.Where(Function(d) d.UASTS_DOCUMS_ID = SmetaID)
                    If sqlres.Any Then
                        Dim res = New ARPStoMSPsaver(sqlres.First, CurPj, topTask)
                        ' AddSelectedsmTasksAsIs reads this flag later to decide whether group
                        ' tasks get the SMR type.
                        res.project.DALREBEX = True
                        pForm.Savers.Add(SmetaID, res)
                    End If
                End If

            End If
        Next row
    End Sub


    ''' <summary>
    ''' Recreates rows as Project tasks in grid order. posShift is the offset from TaskToInsertIn.ID
    ''' and is passed ByRef, so every insert at any depth advances the same counter, while lvlShift
    ''' grows by one per group level. Example: with the chosen task at ID 10 and the summary at 11,
    ''' a group gets 12, its two positions get 13 and 14, and the next top-level row gets 15.
    ''' </summary>
    Private Sub AddSelectedsmTasksAsIs(ByVal smtRows As GridRowCollection, ByVal SumTask As Task, Optional ByRef posShift As Integer = 2, Optional ByRef lvlShift As Integer = 1)

        Dim ResTosetinProject As Microsoft.Office.Interop.MSProject.Resource
        ' The subcontractor is resolved on every call, recursive ones included, either from the
        ' default or from the combo text.
        If Smeta.UASTS.SubcontractorByDefault Is Nothing Then
            ResTosetinProject = SmetaRollUpManager.CheckAndCreateSubcontractorRes(cboxSubcon.Text)
        Else
            ResTosetinProject = Smeta.UASTS.SubcontractorByDefault
        End If
        ' Previous position task at this level, handed to AddPosition along with the next
        ' position; it starts empty in every call.
        Dim SavedNewTask As Task = Nothing
        For Each srow As GridRow In smtRows
            Dim curSaver As Smeta.ARPStoMSPsaver = Nothing
            ' Every row, group or leaf, must carry a SmetaID that parses as a Guid; otherwise the
            ' constructor throws and the insert stops here.
            Dim SmetaID As Guid = New Guid(srow.GetCellValue(wgSelSmetaRows.Columns("SmetaID")).ToString)
            If pForm.Savers.ContainsKey(SmetaID) Then
                curSaver = pForm.Savers(SmetaID)
            End If
            If srow.HasRows Then
                ' Groups become tasks named from SmTaskName, with forbidden characters replaced by
                ' spaces.
                Dim newTask As Task = CurPj.Tasks.Add(Misc.ReplaceForbiddenSymbolsForTaskname(CStr(srow.GetCellValue(wgSelSmetaRows.Columns("SmTaskName"))), " "), TaskToInsertIn.ID + posShift)
                ' Without a saver, only identifying text fields are written. With a saver, the
                ' fields come from the document description for UASTS_TIP 10 or 12, otherwise from
                ' the chapter whose UASTS_ID matches case-insensitively, otherwise RS_ rows are
                ' marked as resources. A row matching none of these keeps only its name and level.
                If curSaver Is Nothing Then
                    newTask.Text19 = CStr(srow.GetCellValue(wgSelSmetaRows.Columns("UASTS_ID")))
                    newTask.Text23 = "DOCUMS"
                    newTask.Text18 = CStr(srow.GetCellValue(wgSelSmetaRows.Columns("UASTS_TIP")))
                Else
                    If curSaver.project.DALREBEX Then Smeta.DALREBEXTaskFields.SetTypeSMR(newTask)
                    Dim UASTS_TIP = CShort(srow.GetCellValue(wgSelSmetaRows.Columns("UASTS_TIP")))
                    If UASTS_TIP = 10 OrElse UASTS_TIP = 12 Then
                        ContactField.SetTaskFields(newTask, curSaver.arpsDocument.DocDescr)
                    Else
                        Dim chapter = curSaver.arpsDocument.Chapters.Where(Function(ch) ch.UASTS_ID.ToUpper = srow.GetCellValue(wgSelSmetaRows.Columns("UASTS_ID")).ToString.ToUpper)
                        If chapter.Any Then
                            ContactField.SetTaskFields(newTask, chapter.First)
                        ElseIf srow.GetCellValue(wgSelSmetaRows.Columns("UASTS_ID")).ToString.StartsWith("RS_", StringComparison.InvariantCultureIgnoreCase) Then

                            newTask.Text19 = CStr(srow.GetCellValue(wgSelSmetaRows.Columns("UASTS_ID")))
                            newTask.Text23 = "RESURS"
                            newTask.Text18 = srow.GetCellValue(wgSelSmetaRows.Columns("SmetaID")).ToString.ToUpper
                        End If
                    End If
                End If

                ' A group's level counts from the chosen task, not from SumTask, so lvlShift alone
                ' sets its depth.
                newTask.OutlineLevel = TaskToInsertIn.OutlineLevel + lvlShift
                posShift += 1
                ' Children go in right after their group, and the shared posShift continues from
                ' there.
                AddSelectedsmTasksAsIs(srow.NestedRows, newTask, posShift, lvlShift + 1)
            Else
                Try

                    ' Leaves are positions looked up by UASTS_ID in the saver's document and
                    ' inserted at the current offset, one level under SumTask. Any failure,
                    ' including no saver for this SmetaID, is logged and the leaf is skipped
                    ' without advancing posShift, so the next leaf takes its slot.
                    Dim pos = curSaver.arpsDocument.Positions(CStr(srow.GetCellValue(wgSelSmetaRows.Columns("UASTS_ID"))))
                    Dim posTask = curSaver.AddPosition(pos, TaskToInsertIn.ID + posShift, SumTask.OutlineLevel + 1, ResTosetinProject, SavedNewTask)
                    SavedNewTask = posTask
                    ' The level is set again after AddPosition, whatever that call left.
                    posTask.OutlineLevel = SumTask.OutlineLevel + 1
                    AddRefToUASTSRollUpDS(posTask, srow)
                    posShift += 1

                Catch ex As Exception
                    GlobalLogger.Log(String.Format("ERROR creating SMR detailed task for possition '{0}' ->> {1}", srow.GetCellValue(wgSelSmetaRows.Columns("UASTS_ID")), ex.Message), $"{System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString()}.{System.Reflection.MethodBase.GetCurrentMethod().Name}", GlobalLogger.Messages.LogLevel.Debug, Nothing)
                End Try


            End If
        Next
    End Sub

    ''' <summary>
    ''' Records a position task in RollUpTasksDS. It writes an info row keyed by the task's
    ''' UniqueID, with RolledUP False and FV and ML taken from the task's Number20 and Text30. It
    ''' also writes a RollUpTasks row linking the smeta UASTS_ID and SmetaID to that UID, and it
    ''' updates existing rows instead of duplicating them.
    ''' </summary>
    Private Sub AddRefToUASTSRollUpDS(ByVal newTask As Task, ByVal row As GridRow)
        If RollUpTasksDS Is Nothing Then RollUpTasksDS = New UASTSdsRollUp
        Dim qr = RollUpTasksDS.RollUpTaskInfo.Where(Function(r) r.pjTaskUID = newTask.UniqueID)
        Dim infoRow As UASTSdsRollUp.RollUpTaskInfoRow
        If Not qr.Any Then
            infoRow = RollUpTasksDS.RollUpTaskInfo.NewRollUpTaskInfoRow
            infoRow.pjTaskUID = newTask.UniqueID
            RollUpTasksDS.RollUpTaskInfo.AddRollUpTaskInfoRow(infoRow)
        Else
            infoRow = qr.First
        End If
        infoRow.Name = newTask.Name
        infoRow.FV = newTask.Number20
        infoRow.ML = newTask.Text30
        infoRow.Color = "#FFE9E6BA"
        infoRow.Cost = CDbl(row.GetCellValue(wgSelSmetaRows.Columns("Cost")))
        infoRow.RolledUP = False

        Dim smetaRowUID As String = CStr(row.GetCellValue(wgSelSmetaRows.Columns("UASTS_ID")))
        Dim SmetaID As String = CStr(row.GetCellValue(wgSelSmetaRows.Columns("SmetaID")))
        Dim qr2 = RollUpTasksDS.RollUpTasks.Where(Function(r) r.smTaskUID = smetaRowUID.ToUpper)
        Dim msprow As UASTSdsRollUp.RollUpTasksRow
        If qr2.Any Then
            msprow = qr2.First
            msprow.pjTaskUID = infoRow.pjTaskUID
            msprow.SmetaID = SmetaID
        Else
            msprow = RollUpTasksDS.RollUpTasks.NewRollUpTasksRow
            msprow.smTaskUID = smetaRowUID
            msprow.pjTaskUID = infoRow.pjTaskUID
            msprow.SmetaID = SmetaID

            RollUpTasksDS.RollUpTasks.AddRollUpTasksRow(msprow)
        End If
        ' Commits the dataset, so every row added or edited so far in RollUpTasksDS, roll-up rows
        ' included, loses its Added or Modified state.
        RollUpTasksDS.AcceptChanges()
    End Sub
    ''' <summary>
    ''' Prices a task from one grid row: Number20 and Text30 take the row's FV and ML, costs are
    ''' rounded to 3 places and item costs to 4, and then the subcontractor is assigned. Any
    ''' exception is logged and returns False.
    ''' </summary>
    Private Function SetSMRTaskFromSmeta(ByVal newTask As Task, ByVal row As GridRow) As Boolean
        Try
            Dim FV As Double
            If Not Double.TryParse(CStr(row.GetCellValue(wgSelSmetaRows.Columns("FV"))), FV) Then
                If FV.Equals(0) Then Return False
            End If

            Dim ResTosetinProject As Microsoft.Office.Interop.MSProject.Resource
            If Smeta.UASTS.SubcontractorByDefault Is Nothing Then
                ResTosetinProject = CheckAndCreateSubcontractorRes(cboxSubcon.Text)
            Else
                ResTosetinProject = Smeta.UASTS.SubcontractorByDefault
            End If

            If ResTosetinProject IsNot Nothing Then
                newTask.Number20 = FV
                newTask.Text30 = CStr(row.GetCellValue(wgSelSmetaRows.Columns("ML")))

                ' Smeta type 0 writes Cost5 and Cost2; any other type writes Cost8 and Cost3, the
                ' same split SetSMRTask uses.
                If ARPSDoc.DocSettings.SmetaType = 0 Then 'US
                    newTask.Cost5 = Math.Round(row.GetCellValue(wgSelSmetaRows.Columns("Cost")), 3)
                    newTask.Cost2 = Math.Round(row.GetCellValue(wgSelSmetaRows.Columns("ItemCost")), 4)
                Else
                    newTask.Cost8 = Math.Round(row.GetCellValue(wgSelSmetaRows.Columns("Cost")), 3)
                    newTask.Cost3 = Math.Round(row.GetCellValue(wgSelSmetaRows.Columns("ItemCost")), 4)

                End If

                If Not AssignSubcontractor(newTask, ResTosetinProject) Then Return False

            End If
        Catch ex As Exception
            GlobalLogger.Log(String.Format("ERROR creating SMR detailed task from Smeta '{0}' !", newTask.Name), $"{System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString()}.{System.Reflection.MethodBase.GetCurrentMethod().Name}", GlobalLogger.Messages.LogLevel.Debug, Nothing)
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Random.Next(0, 15) returns 0 to 14, so red runs 240 to 254 and green 255 down to 241 in
    ''' opposite steps, with blue between 230 and 249. Example: n1 = 5 and blue 240 give "#F5FAF0".
    ''' </summary>
    Friend Shared Function GetNextBackGroundColor() As String
        Dim r As New Random
        Dim n1 As Integer = r.Next(0, 15)
        Return String.Format("#{0:X2}{1:X2}{2:X2}", 240 + n1, 255 - n1, r.Next(230, 250))
    End Function

    ''' <summary>
    ''' Prices the rolled-up task. Number20 gets the FV, Text30 the measure, Text29 the SMR marker
    ''' and Text19 the roll-up source, and the summed chCost is divided by FV for the unit cost.
    ''' Example: chCost 1000 and FV 3 give a unit cost of 333.33. When no subcontractor resource is
    ''' found, nothing is written and True is still returned.
    ''' </summary>
    Private Function SetSMRTask(ByVal newTask As Task) As Boolean
        Dim FV As Double
        If Not Double.TryParse(tbFV.Text, FV) Then
            If FV.Equals(0) Then Return False
        End If

        Dim ResTosetinProject As Microsoft.Office.Interop.MSProject.Resource
        If Smeta.UASTS.SubcontractorByDefault Is Nothing Then
            ResTosetinProject = CheckAndCreateSubcontractorRes(cboxSubcon.Text)
        Else
            ResTosetinProject = Smeta.UASTS.SubcontractorByDefault
        End If

        If ResTosetinProject IsNot Nothing Then
            newTask.Number20 = FV
            newTask.Text30 = cbML.Text
            newTask.Text29 = DALREBEX_Constants.Text29_SMR
            newTask.Text19 = String.Format("{0}{1}", "RolledUpFrom_", Smeta.UASTS.STS_ProjectID)

            If ARPSDoc.DocSettings.SmetaType = 0 Then 'US
                newTask.Cost5 = chCost
                newTask.Cost2 = Math.Round(chCost / FV, 2)
            Else
                newTask.Cost8 = chCost
                newTask.Cost3 = Math.Round(chCost / FV, 2)

            End If

            If Not AssignSubcontractor(newTask, ResTosetinProject) Then Return False

        End If
        Return True
    End Function
    ''' <summary>
    ''' Makes SelRes the task's subcontractor assignment and refreshes per-assignment figures. Work
    ''' is FV times WorkScaler, and Number17 is HoursPerDay * 60 * Work / Duration; for example, 8
    ''' hours, Work 4800 and Duration 2400 give 960. Assignment costs are unit costs times FV,
    ''' copied back to the task. Returns False when FV is zero or on any exception, which is logged.
    ''' </summary>
    Friend Shared Function AssignSubcontractor(ByVal SMRtask As Task, ByVal SelRes As Resource) As Boolean
        Dim Success As Boolean = True

        Try
            Dim FV As Double = SMRtask.Number20
            If FV = 0 Then
                Return False
            End If
            ' Flag20 marks the subcontractor assignment set here; previously flagged assignments
            ' are deleted before the new one is added.
            If SMRtask.Assignments.Count > 0 Then
                For Each a As Assignment In SMRtask.Assignments
                    If CBool(a.Flag20) Then a.Delete()
                Next
            End If

            Dim nass As Assignment = SMRtask.Assignments.Add(ResourceID:=SelRes.ID)
            nass.Work = Math.Round(FV * DALREBEX_Constants.WorkScaler, 4)
            nass.Cost2 = SMRtask.Cost2
            nass.Cost3 = SMRtask.Cost3
            nass.Number20 = FV
            If Not SMRtask.Duration.Equals(0.0) Then
                nass.Number17 = Math.Round(CurPj.HoursPerDay * 60 * (nass.Work) / SMRtask.Duration, 4)
            Else
                nass.Number17 = 0

            End If
            SMRtask.Number17 = nass.Number17
            nass.Cost5 = Math.Round(nass.Cost2 * nass.Number20, 4)
            nass.Cost8 = Math.Round(nass.Cost3 * nass.Number20, 4)
            SMRtask.Cost5 = nass.Cost5
            SMRtask.Cost8 = nass.Cost8

            nass.Text30 = SMRtask.Text30
            nass.Text29 = SMRtask.Text29
            nass.Flag20 = True

            ' Setting OutlineCode8 may fail, and the error is ignored so the other assignments are
            ' still updated.
            Try
                SMRtask.OutlineCode8 = SelRes.Name
            Catch
            End Try

            ' Second pass: every assignment to SelRes, including one that already existed, gets
            ' the same figures and the flag. Every other assignment is unflagged and has its
            ' figures recomputed by resource type.
            For Each a As Assignment In SMRtask.Assignments
                If CStr(a.ResourceID) = CStr(SelRes.ID) Then
                    a.Flag20 = True
                    a.Cost2 = SMRtask.Cost2
                    a.Cost3 = SMRtask.Cost3
                    a.Number20 = nass.Number20
                    a.Number17 = nass.Number17
                    a.Cost5 = nass.Cost5
                    a.Cost8 = nass.Cost8
                    a.Text30 = SMRtask.Text30
                    a.Text29 = SMRtask.Text29
                Else
                    a.Flag20 = False
                    Dim dur As Long
                    ' dur is the assignment's span from DateDifference on the task calendar and is
                    ' the divisor for the hours figure.
                    dur = CurPj.Application.DateDifference(a.Start, a.Finish, a.Task.CalendarObject)
                    Dim ResBasHours As Double = 0.0
                    Dim ResWorkUnits As Double = 0.0
                    If a.ResourceType = PjResourceTypes.pjResourceTypeWork Then

                        ' For a work resource, Number20 and Number16 are work and actual work
                        ' divided by WorkScaler. ResWorkUnits is that amount per unit of task FV;
                        ' for example, 20 / 10 gives 2, shown in Text23 as "2 <hours label>/<task
                        ' ML>".
                        a.Number20 = Math.Round(a.Work / DALREBEX_Main.WorkScaler, 4)
                        a.Number16 = Math.Round(a.ActualWork / DALREBEX_Main.WorkScaler, 4)
                        a.Text30 = DALREBEX_Main.WorkUnits
                        If SMRtask.Number20 <> 0 Then ResWorkUnits = Math.Round(a.Number20 / SMRtask.Number20, 4)

                        a.Text23 = String.Format("{0} {1}/{2}", ResWorkUnits, DALREBEX_Constants.WorkUnitsHours, SMRtask.Text30)

                        If Not dur.Equals(0) Then
                            ResBasHours = Math.Round((60 * CurPj.HoursPerDay * a.Work) / (DALREBEX_Main.WorkScaler * dur), 4)
                            a.Number19 = 0
                        Else
                            ResBasHours = 0
                            a.Number19 = a.Work / dur
                        End If
                    ElseIf a.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
                        ' Material resources use their own label and raw work as the quantity, and
                        ' the same per-FV ratio goes into Text23.
                        a.Text30 = a.Resource.MaterialLabel

                        a.Number20 = Math.Round(a.Work, 4)
                        a.Number16 = Math.Round(a.ActualWork, 4)


                        If SMRtask.Number20 <> 0 Then ResWorkUnits = Math.Round(a.Number20 / SMRtask.Number20, 4)

                        a.Text23 = String.Format("{0} {1}/{2}", ResWorkUnits, a.Text30, SMRtask.Text30)

                        If Not dur.Equals(0) Then
                            ResBasHours = Math.Round((CurPj.HoursPerDay * 60 * (a.Work)) / dur, 4)
                        Else
                            ResBasHours = 0
                        End If

                    End If
                    ' Resource types other than work and material get 0 here, because ResBasHours
                    ' starts at 0.
                    a.Number17 = ResBasHours
                End If

            Next a
        Catch ex As Exception
            GlobalLogger.Log(String.Format("ERROR assigning Sobcontractor '{0}' to task '{1}' , --> '{2}'", SelRes.Name, SMRtask.Name, ex.Message), $"{System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString()}.{System.Reflection.MethodBase.GetCurrentMethod().Name}", GlobalLogger.Messages.LogLevel.Debug, Nothing)
            Return False
        End Try
        Return True
    End Function

End Class
