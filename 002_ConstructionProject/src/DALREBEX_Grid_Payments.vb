' Implements a payments form for one Microsoft Project task. The constructor accepts only a task
' that DALREBEX_Grid_Payments_LoadRefresh.IsInside_PAY approves, and Load fills SGrid_Payments
' through TaskListLoadPayments and then sizes the window. Edits and pastes in the grid go through
' AfterEdit and ValueParsing into ChangePaid, which writes a Cost9 or Cost10 amount to the task,
' its single assignment and the resource-side copy. Each grid change is wrapped in an undo
' transaction whose name starts with undo_pay_prfx, so the Undo button reverses only these
' changes. Subcontractor totals are cached per resource in SubConCostList and shown in the bottom
' panel by UpdateFinanceOnBottom, while handlers that change the project clear
' AsgBeforeChangeEventAllow as they run.
Imports ConstructionProject.DALREBEX_Constants
Partial Public Class DALREBEX_Grid_Payments
    ''' <summary>
    ''' Copied from DALREBEX_Constants.WorkScaler when the form object is created. Because it is a
    ''' Double field, later changes to the source value do not reach a form that already exists.
    ''' </summary>
    Public WorkScaler As Double = DALREBEX_Constants.WorkScaler
#Region "Properties"
    ''' <summary>
    ''' The payment task the form was opened for. Only the constructor sets it, and only when
    ''' IsInside_PAY accepts the task. Load uses it for the caption and the grid load, and the
    ''' insert handlers use it to reload the whole grid.
    ''' </summary>
    Property inTask() As Microsoft.Office.Interop.MSProject.Task
#Region "SubCon"
    ''' <summary>
    ''' Cache entry filled by GetSubConCostIN for one resource. It holds the summed Cost5
    ''' (CostIN_total) and Cost8 (CostOUT_total) of the resource's Flag20, non-summary assignments
    ''' on tasks whose Text29 falls in the CON or PRC lists.
    ''' </summary>
    Public Structure SubCon
        Public Name As String
        ''' <summary>
        ''' A resource ID, not a UniqueID, compared with the resID argument of GetSubConCostIN.
        ''' </summary>
        Public ID As Long
        Public CostIN_total As Double
        Public CostOUT_total As Double
    End Structure

    ''' <summary>
    ''' Starts as Nothing, and GetSubConCostIN creates it on its first call. Each later computation
    ''' appends one entry for a resource. Nothing in this class updates or removes an entry, so a
    ''' resource's totals stay at their first computed values unless the list is replaced through
    ''' SubConCostList.
    ''' </summary>
    Private _subConCosts As List(Of SubCon)
    Property SubConCostList() As List(Of SubCon)
        Get
            Return _subConCosts
        End Get
        Set(value As List(Of SubCon))
            _subConCosts = value
        End Set
    End Property

    ''' <summary>
    ''' The subcontractor name last shown in the bottom panel. WinGrid1_SelectionChanged compares
    ''' the Subcontractor cell of the new selection with it. A different name triggers a full
    ''' UpdateFinanceOnBottom; the same name refreshes only the summary-cost label.
    ''' </summary>
    Private _SubconSelected As String
    Property SubconSelected() As String
        Get
            Return _SubconSelected
        End Get
        Set(value As String)
            _SubconSelected = value
        End Set
    End Property

    ''' <summary>
    ''' Holds a Task.ID, not a UniqueID, from the last selected or inserted row. SelectionChanged
    ''' skips recomputing the summary cost when the selected task's ID equals this value.
    ''' </summary>
    Private _TaskID_Selected As Long
    Property TaskID_Selected() As Long
        Get
            Return _TaskID_Selected
        End Get
        Set(value As Long)
            _TaskID_Selected = value
        End Set
    End Property

#End Region 'SubCon
    ''' <summary>
    ''' The project that owns inTask, set in the constructor from the task's Parent. ChangeLag and
    ''' TaskLinkPlat overwrite it with the application's active project before they use it.
    ''' </summary>
    Private _pj As Microsoft.Office.Interop.MSProject.Project
    Property pj() As Microsoft.Office.Interop.MSProject.Project
        Get
            Return _pj
        End Get
        Set(value As Microsoft.Office.Interop.MSProject.Project)
            _pj = value
        End Set
    End Property
    ''' <summary>
    ''' WinGrid1_Paste processes a value only while this is True. AfterEdit sets it False after an
    ''' accepted edit, and every run of WinGrid1_Paste sets it back to True at the end, so the first
    ''' ValueParsing after an accepted edit is skipped.
    ''' </summary>
    Private _IsPasted As Boolean = True
    Private Property IsPasted() As Boolean
        Get
            Return _IsPasted
        End Get
        Set(value As Boolean)
            _IsPasted = value
        End Set
    End Property
    ''' <summary>
    ''' Counts the cells handled so far in the current paste. Zero means no paste transaction is
    ''' open. The first cell opens a transaction, and the count is compared with the number of
    ''' clipboard items to decide when to close it.
    ''' </summary>
    Private _PasteItemNumber As Integer = 0
    Private Property PasteItemNumber() As Integer
        Get
            Return _PasteItemNumber
        End Get
        Set(value As Integer)
            _PasteItemNumber = value
        End Set
    End Property

#End Region 'Properties

#Region "Create"
    ''' <summary>
    ''' Only a non-Nothing task approved by IsInside_PAY gets inTask and pj set and
    ''' InitializeComponent run. Otherwise the object is created without its components, and inTask
    ''' and pj stay Nothing.
    ''' </summary>
    Public Sub New(task_ As Microsoft.Office.Interop.MSProject.Task)
        If task_ IsNot Nothing Then
            If DALREBEX_Grid_Payments_LoadRefresh.IsInside_PAY(task_) Then
                inTask = task_
                ' A task's Parent is its project. Load and all the editing handlers read and write
                ' through this pj.
                pj = task_.Parent
                InitializeComponent()
            End If
        End If
    End Sub 'New
#End Region

    Private Sub TaskBuildInfoPlat_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The wait cursor covers the grid load and sizing, which read task data through COM. It is
        ' set back to the default as the last step of Load.
        Cursor = Cursors.WaitCursor
        AutoSize = False
        ' Dpi scaling on the form, with Inherit on both splitters, makes
        ' CurrentAutoScaleDimensions report the screen DPI. The size and splitter formulas below
        ' divide that value by 96 or 192.
        AutoScaleMode = Windows.Forms.AutoScaleMode.Dpi
        SplitContainer1.AutoScaleMode = Windows.Forms.AutoScaleMode.Inherit
        SplitContainer2.AutoScaleMode = Windows.Forms.AutoScaleMode.Inherit

        CurPj = pj
        Text = inTask.Name
        ' The grid must be filled before the width loop below, because that loop sums the widths
        ' of the visible columns produced by the load.
        DALREBEX_Grid_Payments_LoadRefresh.TaskListLoadPayments(inTask, Me)

        Dim screen_Rect As Rectangle = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea
        ' The window may grow to the primary screen's working area less 40 px wide and 100 px
        ' high. The minimum width scales with DPI: at 96 DPI with a 1040 px working height it is
        ' (1040 - 100) * 96 / 192 = 470 px, with a fixed 300 px minimum height.
        MaximumSize = New Size(screen_Rect.Width - 40, screen_Rect.Height - 100)
        MinimumSize = New Size((screen_Rect.Height - 100) * Me.CurrentAutoScaleDimensions.Width / 192, 300)
        StartPosition = Windows.Forms.FormStartPosition.CenterParent
        Dim WidthAll As Integer
        For Each Col As WinFrame.WinGrid.GridColumn In SGrid_Payments.Columns
            If Col.Visible Then
                WidthAll += Col.Bounds.Width
            End If
        Next
        ' Fits the width to the visible columns plus a margin, capped by MaximumSize. With columns
        ' totalling 900 px and a 1880 px maximum, 970 fits and the form becomes 1040 px wide. With
        ' 1900 px of columns, 1970 exceeds the cap and the width is 1880.
        If WidthAll + 70 > MaximumSize.Width Then
            Width = MaximumSize.Width
        Else
            Width = WidthAll + 140
        End If
        ' Half of the working height less 120 px, so a 1040 px working height gives (1040 - 120) /
        ' 2 = 460 px.
        Height = (screen_Rect.Height - 120) / 2
        ' Places each splitter so the second panel gets its minimum size plus the splitter bar,
        ' scaled by DPI/96. At 96 DPI, with a 5 px splitter and a 100 px Panel2MinSize on a 400 px
        ' container, the distance is 400 - 105 = 295.
        SplitContainer1.SplitterDistance = SplitContainer1.Height - (SplitContainer1.SplitterWidth + SplitContainer1.Panel2MinSize) * Me.CurrentAutoScaleDimensions.Height / 96
        SplitContainer2.SplitterDistance = SplitContainer2.Width - (SplitContainer2.SplitterWidth + SplitContainer2.Panel2MinSize) * Me.CurrentAutoScaleDimensions.Height / 96

        HelpProvider_Payments.HelpNamespace = HelpPathStr

        ' Start dates can be typed only when the project is scheduled from its start. In a project
        ' scheduled from finish, the Start column is read-only.
        If pj.ScheduleFromStart Then
            Start.AllowEditing = True
        Else
            Start.AllowEditing = False
        End If
        CenterToParent()
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Returns the summed Cost5 of resource resID's qualifying assignments and caches that total,
    ''' with the matching Cost8 sum, in SubConCostList. If a cached entry for resID exists, its
    ''' value is returned at once. If pj.Resources gives Nothing for resID, the function returns 0
    ''' and nothing is cached. Example: two qualifying assignments with Cost5 of 1000 and 250 return
    ''' 1250.
    ''' </summary>
    Public Function GetSubConCostIN(resID As Long) As Double
        ' Resources is indexed by resource ID here. Callers pass asgn.Resource.ID.
        Dim res As Microsoft.Office.Interop.MSProject.Resource = pj.Resources(resID)
        If res IsNot Nothing Then
            Dim CostIN_total As Double = 0
            Dim CostOUT_total As Double = 0

            ' On the first call the list is Nothing and is created. Later calls scan it in order
            ' for resID.
            If _subConCosts IsNot Nothing Then
                For Each scon As SubCon In SubConCostList
                    If scon.ID = resID Then
                        GetSubConCostIN = scon.CostIN_total
                        Exit Function
                    End If
                Next
            Else
                _subConCosts = New List(Of SubCon)
            End If

            ' An assignment counts only if it has Flag20, its task is not a summary, and its
            ' task's Text29 passes CheckInStr against the CON list or the PRC list. Every other
            ' assignment adds nothing to either total.
            For Each asg As Microsoft.Office.Interop.MSProject.Assignment In res.Assignments
                If asg.Flag20 AndAlso Not asg.Task.Summary AndAlso (CheckInStr("CON,СМР,БМР", asg.Task.Text29) OrElse CheckInStr("PRC,Закупки,Закупівлі", asg.Task.Text29)) Then
                    CostIN_total += asg.Cost5
                    CostOUT_total += asg.Cost8
                End If
            Next

            ' An entry is added even when both totals are 0. A resource with no qualifying
            ' assignments is therefore cached as 0, and the percentage handlers then show a
            ' message instead of computing an amount.
            _subConCosts.Add(New SubCon With {.ID = resID, .Name = res.Name, .CostIN_total = CostIN_total, .CostOUT_total = CostOUT_total})
            GetSubConCostIN = CostIN_total
        End If
    End Function 'GetSubConCostIN

    ''' <summary>
    ''' Returns the Cost8 of the project summary task. The resID argument does not affect the
    ''' result, so every resource gets the same figure.
    ''' </summary>
    Public Function GetSubConCostOUT(resID As Long) As Double
        Dim CostOUT_total As Double

        CostOUT_total = pj.ProjectSummaryTask.Cost8 'курс пока не нужен
        GetSubConCostOUT = CostOUT_total
    End Function

    ''' <summary>
    ''' Applies one committed cell edit to the project inside a single named undo transaction, then
    ''' moves focus one cell right and refreshes the open forms. Top-level rows edit the task whose
    ''' UniqueID is in the TaskID cell, and nested rows edit the predecessor links of the parent
    ''' row's task. Setting e.Cancel rejects the edit in the grid; after a rejection focus stays
    ''' where it is and IsPasted is left unchanged.
    ''' </summary>
    Private Sub WinGrid1_AfterEdit(sender As Object, e As WinFrame.WinGrid.GridAfterEditEventArgs) Handles SGrid_Payments.AfterEdit
        ' The flag is cleared only if it was True (True Xor True is False) and restored only in
        ' that case. A caller that was already running with the flag False therefore keeps it
        ' False.
        Dim scheduleFromStart_flag As Boolean = AsgBeforeChangeEventAllow
        If scheduleFromStart_flag Then AsgBeforeChangeEventAllow = AsgBeforeChangeEventAllow Xor True ' Делается, чтоб при изменении начала проекта не вызывался Assignment_BeforeChange

        Try
            Dim gen_guid_ As Guid = Guid.NewGuid()
            ' The transaction name is undo_pay_prfx followed by the column's DataPropertyName.
            ' Button2_Undo_Click checks for this prefix before it undoes anything.
            pj.Application.OpenUndoTransaction(undo_pay_prfx & e.Column.DataPropertyName, gen_guid_)
            If Not e.Row.Grid.IsNested Then
                Dim task_ As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.UniqueID(CLng(e.Row.Cells(TaskID.Index).Text))
                Dim eValue As String
                ' A cell that was emptied is treated as 0, so clearing PaidIN or PaidOUT writes a
                ' zero amount instead of failing to parse.
                If e.Value.ToString = "" Then
                    eValue = "0"
                Else
                    eValue = e.Value.ToString
                End If

                Select Case e.Column.DataPropertyName
                    Case TaskName.DataPropertyName
                        ' The new name is passed to ReplaceForbiddenSymbolsForTaskname with a
                        ' space as the replacement. If the result is empty, the edit is cancelled
                        ' and the task keeps its old name.
                        Dim tname As String = ReplaceForbiddenSymbolsForTaskname(e.Value.ToString, " ")
                        If Not String.IsNullOrEmpty(tname) Then
                            e.Value = tname
                            task_.Name = tname
                        Else
                            e.Cancel = True
                        End If

                    Case Start.DataPropertyName
                        ' A summary task's start comes from its subtasks, so the edit is rejected
                        ' on summary rows.
                        If Not task_.Summary Then
                            task_.Start = e.Value
                        Else
                            e.Cancel = True
                        End If

                    Case PaidIN.DataPropertyName
                        ' ChangePaid returns True to mean the change is rejected. On success it
                        ' has rewritten eValue ByRef as currency text, and that text is put back
                        ' into the cell.
                        If ChangePaid(task_, "cost9", eValue) Then
                            e.Cancel = True
                        Else
                            e.Value = eValue
                        End If
                    Case PaidOUT.DataPropertyName
                        If ChangePaid(task_, "cost10", eValue) Then
                            e.Cancel = True
                        Else
                            e.Value = eValue
                        End If

                    ' An edit in this column makes no project change in this handler. The pasted
                    ' value for this column is handled in WinGrid1_Paste.
                    Case IsFromSummaryIN.DataPropertyName

                    ' The percentage is applied to the first Flag20 assignment: amount = base *
                    ' e.Value / 100, and the cell then stores the fraction e.Value / 100. If Cost9
                    ' is non-zero, the base is GetSubConCostOUT and the amount goes to cost9.
                    ' Otherwise, with Flag16 set, the base is the resource's cost under the
                    ' outline parent; without Flag16 it is GetSubConCostIN. In both of these cases
                    ' the amount goes to cost10. Example: typing 20 against a base of 50000 writes
                    ' 10000 and stores 0.2.
                    Case PercentIN.DataPropertyName
                        Dim asgn As Microsoft.Office.Interop.MSProject.Assignment = Nothing
                        For Each d_asg As Microsoft.Office.Interop.MSProject.Assignment In task_.Assignments
                            If d_asg.Flag20 Then
                                asgn = d_asg
                                Exit For
                            End If
                        Next
                        ' A task with no Flag20 assignment has no subcontractor to take a
                        ' percentage of, so the edit is rejected.
                        If asgn IsNot Nothing Then
                            If Not task_.Cost9.Equals(0.0) Then
                                Dim useful_cost As Double = GetSubConCostOUT(asgn.Resource.ID)

                                ' A zero base would turn any percentage into a zero amount.
                                ' Instead, the user is shown the resource and parent task names
                                ' and the edit is rejected.
                                If Not useful_cost.Equals(0.0) Then
                                    Dim newCost10 As Double
                                    newCost10 = useful_cost * e.Value / 100.0
                                    If ChangePaid(task_, "cost9", newCost10.ToString) Then
                                        e.Cancel = True
                                    Else
                                        e.Value = e.Value / 100
                                    End If
                                Else
                                    MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.PAYValPars_NotSubCon, asgn.ResourceName, task_.OutlineParent.Name), vbOKOnly + MsgBoxStyle.Exclamation, My.Resources.DALREBEXLoc_messages.PAYImpossible_title)
                                    e.Cancel = True
                                End If
                            ElseIf task_.Flag16 Then
                                Dim sumtask_cost As Double = 0
                                GetSummaryTaskSubconCost(task_.OutlineParent, asgn.Resource, sumtask_cost)
                                If Not sumtask_cost.Equals(0.0) Then
                                    Dim newCost10 As Double
                                    newCost10 = sumtask_cost * e.Value / 100.0
                                    If ChangePaid(task_, "cost10", newCost10.ToString) Then
                                        e.Cancel = True
                                    Else
                                        e.Value = e.Value / 100
                                    End If
                                Else
                                    MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.PAYAfterEdit_if, asgn.ResourceName, task_.OutlineParent.Name), vbOKOnly + MsgBoxStyle.Exclamation, My.Resources.DALREBEXLoc_messages.PAYImpossible_title)
                                    e.Cancel = True
                                End If
                            Else
                                Dim useful_cost As Double = Me.GetSubConCostIN(asgn.Resource.ID)
                                If Not useful_cost.Equals(0.0) Then
                                    Dim newCost10 As Double
                                    newCost10 = useful_cost * e.Value / 100.0
                                    If ChangePaid(task_, "cost10", newCost10.ToString) Then
                                        e.Cancel = True
                                    Else
                                        e.Value = e.Value / 100
                                    End If
                                Else
                                    MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.PAYValPars_NotSubCon, asgn.ResourceName, task_.OutlineParent.Name), vbOKOnly + MsgBoxStyle.Exclamation, My.Resources.DALREBEXLoc_messages.PAYImpossible_title)
                                    e.Cancel = True
                                End If
                            End If
                        Else
                            e.Cancel = True
                        End If
                End Select
            Else
                ' Nested rows list the predecessors of the parent row's task. A row whose
                ' TaskID_Nested cell is "*" is the placeholder row for adding a new link.
                Select Case e.Column.DataPropertyName
                    ' A lag can be edited only on an existing link row, because the placeholder
                    ' row has no link to change.
                    Case "Lag_Nested"
                        If e.Row.Cells(e.Row.Grid.Columns("TaskID_Nested").Index).Text <> "*" Then
                            ' The parent element of the nested grid's parent element is the
                            ' top-level row, which holds the UniqueID of the successor task.
                            ChangeLag(CType(CType(e.Row.Grid.ParentElement, WinFrame.WinGrid.GridElement).ParentElement, WinFrame.WinGrid.GridRow), e)
                        Else
                            e.Cancel = True
                        End If

                    Case "TaskID_Nested"
                        ' Typing a task ID into the placeholder row links that task as a
                        ' predecessor through TaskLinkPlat. Val turns non-numeric text into 0,
                        ' which TaskLinkPlat rejects. The ID of an existing link row cannot be
                        ' changed.
                        If e.Row.Cells(e.Row.Grid.Columns("TaskID_Nested").Index).Text = "*" Then
                            e.Cancel = Not Me.TaskLinkPlat(CType(CType(e.Row.Grid.ParentElement, WinFrame.WinGrid.GridElement).ParentElement, WinFrame.WinGrid.GridRow), Val(e.Value))
                        Else
                            e.Cancel = True
                        End If

                End Select
            End If

            ' The Undo button is enabled only after the transaction has closed normally.
            pj.Application.CloseUndoTransaction()
            Me.Button2_Undo.Enabled = True
        Catch
            Try
                pj.Application.CloseUndoTransaction()
            Catch
            End Try
            MsgBox(My.Resources.DALREBEXLoc_messages.AfterEdit_ex, MsgBoxStyle.Critical)
            e.Cancel = True
        End Try

        ' The flag is restored before the focus move and the refresh of other forms, so that
        ' refresh runs with assignment change events allowed again.
        If scheduleFromStart_flag Then AsgBeforeChangeEventAllow = True ' Делается, чтоб при изменении начала проекта не вызывался Assignment_BeforeChang
        If Not e.Cancel Then
            IsPasted = False
            Try
                ' Any exception while finding or selecting the next cell is ignored, so a failed
                ' focus move never undoes an edit that was already accepted.
                SGrid_Payments.SelectElement(DirectCast(e.Row.Cells(e.Column.Index).GetNextElement(WinFrame.WinGrid.FocusAdvanceDirection.Right), WinFrame.WinGrid.FocusableGridElement))
            Catch
            End Try
        End If
        ' Runs even when the edit was cancelled, so the other open forms redraw from the project's
        ' current state.
        OpenedFormsGridUpdate(pj)

    End Sub 'WinGrid1_AfterEdit

    ''' <summary>
    ''' Handles ValueParsing for cells filled from the clipboard. All cells of one paste share a
    ''' single undo transaction, opened when PasteItemNumber is 0 and closed when the counter
    ''' reaches the number of clipboard items. Each cell is written to its task much as AfterEdit
    ''' would do it, but a rejected cell gets its old value back instead of being cancelled.
    ''' Example: pasting three amounts into PaidIN opens the transaction on the first cell, and the
    ''' third cell (3 of 3) closes it and refreshes the other forms.
    ''' </summary>
    Private Sub WinGrid1_Paste(sender As Object, e As WinFrame.WinGrid.GridValueTransformingEventArgs) Handles SGrid_Payments.ValueParsing
        Dim flag_ As Boolean = AsgBeforeChangeEventAllow
        If flag_ Then AsgBeforeChangeEventAllow = AsgBeforeChangeEventAllow Xor True
        Dim setCancelFlag As Boolean
        Try
            ' Skipped while IsPasted is False, which is the ValueParsing that follows an accepted
            ' AfterEdit. IsPasted is set back to True at the end either way.
            If IsPasted Then
                Dim oldClipboardValueFromFewCells As Object = Nothing
                Dim separ(1) As Char
                Dim eValue As String = e.Value.ToString
                Dim closeUndo As Boolean = False
                separ(0) = vbCr
                separ(1) = vbTab
                ' Counts the clipboard items by trimming the text, splitting it on CR and tab, and
                ' dropping empty entries. Example: two rows of two cells each give 4 items, with
                ' the LF of each CR LF staying attached to the item that follows.
                Dim TotalPasteItems As Integer = Clipboard.GetText.Trim.Split(separ, StringSplitOptions.RemoveEmptyEntries).Count
                If PasteItemNumber = 0 Then
                    Dim gen_guid_ As Guid = Guid.NewGuid()
                    pj.Application.OpenUndoTransaction(undo_pay_prfx & e.Column.DataPropertyName, gen_guid_)
                End If
                PasteItemNumber = PasteItemNumber + 1
                ' The TaskID cell is parsed here for every row, nested or not. Text that CLng
                ' cannot convert raises an exception, which the Catch below reports.
                Dim task_ As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.UniqueID(CLng(e.Row.Cells(TaskID.Index).Text))
                If eValue = vbNullChar Or eValue Is Nothing Or eValue = "" Then eValue = "0"
                If Not e.Row.Grid.IsNested Then
                    task_ = pj.Tasks.UniqueID(CLng(e.Row.Cells(TaskID.Index).Text))
                    Select Case e.Column.DataPropertyName
                        Case Start.DataPropertyName
                            If Not task_.Summary Then
                                task_.Start = e.Value
                            Else
                                setCancelFlag = True
                            End If

                        Case PaidIN.DataPropertyName
                            If ChangePaid(task_, "cost9", eValue) Then
                                setCancelFlag = True
                            Else
                                e.Value = eValue
                            End If
                            ' Holds the accepted text, which ChangePaid has reformatted as
                            ' currency. It is applied to e.Value again if this cell is the one
                            ' that closes the transaction.
                            oldClipboardValueFromFewCells = eValue

                        Case PaidOUT.DataPropertyName
                            If ChangePaid(task_, "cost10", eValue) Then
                                setCancelFlag = True
                            Else
                                e.Value = eValue
                            End If
                            oldClipboardValueFromFewCells = eValue

                        ' A checkbox value: Estimated becomes True only when the pasted value
                        ' equals CheckState.Checked. Summary rows are rejected.
                        Case Estimated.DataPropertyName
                            If task_.Summary Then
                                setCancelFlag = True
                            Else
                                task_.Estimated = e.Value = CheckState.Checked
                            End If

                        ' Switches the base of the task's percentage between the subcontractor's
                        ' cost under the outline parent (checked) and GetSubConCostIN (unchecked).
                        ' The cost10 amount is then recomputed from the row's PercentIN fraction.
                        ' Flag16 is set on both the task and the assignment first, so ChangePaid
                        ' picks the matching base for Number17, and it is restored if ChangePaid
                        ' rejects. Example: a base of 80000 with a PercentIN of 0.25 gives 20000.
                        Case IsFromSummaryIN.DataPropertyName
                            Dim asgn As Microsoft.Office.Interop.MSProject.Assignment = Nothing
                            For Each d_asg As Microsoft.Office.Interop.MSProject.Assignment In task_.Assignments
                                If d_asg.Flag20 Then
                                    asgn = d_asg
                                    Exit For
                                End If
                            Next
                            If asgn IsNot Nothing Then
                                If e.Value Then
                                    Dim useful_cost As Double = 0
                                    GetSummaryTaskSubconCost(task_.OutlineParent, asgn.Resource, useful_cost)
                                    If Not useful_cost.Equals(0.0) Then
                                        Dim newCost10 As Double
                                        newCost10 = useful_cost * e.Row.GetCellValue(PercentIN)
                                        task_.Flag16 = True
                                        asgn.Flag16 = True
                                        setCancelFlag = ChangePaid(task_, "cost10", newCost10.ToString)
                                        If setCancelFlag Then
                                            task_.Flag16 = False
                                            asgn.Flag16 = False
                                        End If
                                        ' closeUndo ends the shared transaction on this cell,
                                        ' whatever count the clipboard gives.
                                        closeUndo = True
                                    Else
                                        MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.PAYValPars_ifSubCon, asgn.ResourceName, task_.OutlineParent.Name), vbOKOnly + MsgBoxStyle.Exclamation, My.Resources.DALREBEXLoc_messages.PAYValPars_ifSubConTitle)
                                        setCancelFlag = True
                                    End If
                                Else
                                    Dim useful_cost As Double = GetSubConCostIN(asgn.Resource.ID)
                                    If Not useful_cost.Equals(0.0) Then
                                        Dim newCost10 As Double
                                        newCost10 = useful_cost * e.Row.GetCellValue(PercentIN)
                                        task_.Flag16 = False
                                        asgn.Flag16 = False
                                        setCancelFlag = ChangePaid(task_, "cost10", newCost10.ToString)
                                        If setCancelFlag Then
                                            task_.Flag16 = True
                                            asgn.Flag16 = True
                                        End If
                                        closeUndo = True
                                    Else
                                        MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.PAYValPars_NotSubCon, asgn.ResourceName, task_.OutlineParent.Name), vbOKOnly + MsgBoxStyle.Exclamation, My.Resources.DALREBEXLoc_messages.PAYImpossible_title)
                                        setCancelFlag = True
                                    End If
                                End If
                            Else
                                setCancelFlag = True
                            End If

                        ' The same conversion as in AfterEdit, but without the Cost9 branch and
                        ' without messages. The base is the outline-parent cost when Flag16 is set
                        ' and GetSubConCostIN otherwise, and in both cases the amount goes to
                        ' cost10.
                        Case PercentIN.DataPropertyName
                            Dim asgn As Microsoft.Office.Interop.MSProject.Assignment = Nothing
                            For Each d_asg As Microsoft.Office.Interop.MSProject.Assignment In task_.Assignments
                                If d_asg.Flag20 Then
                                    asgn = d_asg
                                    Exit For
                                End If
                            Next
                            If asgn IsNot Nothing Then
                                If task_.Flag16 Then
                                    Dim useful_cost As Double = 0
                                    GetSummaryTaskSubconCost(task_.OutlineParent, asgn.Resource, useful_cost)
                                    If Not useful_cost.Equals(0.0) Then
                                        Dim newCost10 As Double
                                        newCost10 = useful_cost * e.Value / 100.0
                                        If ChangePaid(task_, "cost10", newCost10.ToString) Then
                                            setCancelFlag = True
                                        Else
                                            e.Value = e.Value / 100
                                        End If
                                    Else
                                        setCancelFlag = True
                                    End If
                                Else
                                    Dim useful_cost As Double = Me.GetSubConCostIN(asgn.Resource.ID)
                                    If Not useful_cost.Equals(0.0) Then
                                        Dim newCost10 As Double
                                        newCost10 = useful_cost * e.Value / 100.0
                                        If ChangePaid(task_, "cost10", newCost10.ToString) Then
                                            setCancelFlag = True
                                        Else
                                            e.Value = e.Value / 100
                                        End If
                                    Else
                                        setCancelFlag = True
                                    End If
                                End If
                            Else
                                setCancelFlag = True
                            End If
                            oldClipboardValueFromFewCells = eValue
                    End Select
                End If
                ' A rejected cell is given its current grid value back, so the pasted text does
                ' not appear in it.
                If setCancelFlag Then e.Value = e.Row.Cells(e.Column.Index).GetValue
                ' Closes the shared transaction once PasteItemNumber reaches TotalPasteItems,
                ' or at once when closeUndo is set. The counter resets to 0 so the next paste
                ' opens a fresh transaction.
                If PasteItemNumber >= TotalPasteItems OrElse closeUndo Then
                    pj.Application.CloseUndoTransaction()
                    Me.Button2_Undo.Enabled = True
                    PasteItemNumber = 0
                    ' Only a cell that was accepted and that closes the transaction gets its saved
                    ' text applied again.
                    If Not setCancelFlag Then
                        If oldClipboardValueFromFewCells IsNot Nothing Then e.Value = oldClipboardValueFromFewCells
                    End If
                    OpenedFormsGridUpdate(pj)
                End If
            End If
        Catch ex As Exception
            ' On any exception, an open paste transaction is closed and the counter is reset, so
            ' the next paste starts a fresh transaction. The exception message is then shown.
            If PasteItemNumber <> 0 Then
                PasteItemNumber = 0
                Try
                    pj.Application.CloseUndoTransaction()
                Catch
                End Try
            End If
            MsgBox(ex.Message, vbExclamation)
        End Try
        IsPasted = True
        If flag_ Then AsgBeforeChangeEventAllow = True

    End Sub

    ''' <summary>
    ''' Writes a paid amount to a non-summary task and returns True when the change is rejected,
    ''' which the callers use as their cancel flag. Paid_Type "cost9" or "cost10" selects the field.
    ''' An unparsable value is rejected with a message. An unchanged amount returns False without
    ''' writing anything. A summary task returns True. A task may have only one of Cost9 and Cost10
    ''' non-zero, and a 100% complete task needs the user's confirmation.
    ''' </summary>
    Friend Function ChangePaid(ByVal Sel_task As Microsoft.Office.Interop.MSProject.Task, ByVal Paid_Type As String, ByRef Value As String) As Boolean
        ChangePaid = False
        Dim cost_ As Double
        If PPInterop.ParseNumber(Value, cost_) Then 'Если не удалось привести к типу double 
            ' Only a changed amount is written. Entering the current amount returns False and
            ' leaves Value as it was typed.
            If cost_ <> CDbl(IIf(Paid_Type = "cost9", Sel_task.Cost9, Sel_task.Cost10)) Then
#Region "Проверки"
                If Not Sel_task.Summary Then
                    ' And binds tighter than OrElse, so this reads (cost9 and Cost10 <> 0) OrElse
                    ' (cost10 and Cost9 <> 0). An IN amount on a task that already has an OUT
                    ' amount, or the reverse, is refused, so the other field must be set to 0
                    ' first.
                    If Paid_Type = "cost9" And Sel_task.Cost10 <> 0 OrElse Paid_Type = "cost10" And Sel_task.Cost9 <> 0 Then
                        MsgBox(My.Resources.DALREBEXLoc_messages.PAYChangPaid_INOUT, vbCritical)
                        ChangePaid = True
                        Exit Function
                    End If

                    ' A completed task needs an explicit Yes; any other answer rejects the change.
                    If Sel_task.PercentComplete = 100 Then
                        If Not MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.PAYChangPaid_Compl, Sel_task.Name), vbYesNo) = MsgBoxResult.Yes Then
                            ChangePaid = True
                            Exit Function
                        End If
                    End If
#End Region
                    ' The amount is written only for a task with exactly one assignment. With no
                    ' assignments or several, the task fields are left as they are, but Value is
                    ' still reformatted and False is returned.
                    If Sel_task.Assignments.Count = 1 Then
                        Dim asgn As Microsoft.Office.Interop.MSProject.Assignment = Sel_task.Assignments(1)
                        If Paid_Type = "cost9" Then
                            asgn.Cost9 = cost_
                            Try
                                ' The amount is copied to the same assignment as seen from the
                                ' resource. Enterprise resources are found by scanning for the
                                ' UniqueID; local ones are looked up by it. Errors here are
                                ' ignored and the task field is still written below.
                                If asgn.Resource.Enterprise Then
                                    For Each d_asg As Microsoft.Office.Interop.MSProject.Assignment In asgn.Resource.Assignments
                                        If d_asg.UniqueID = asgn.UniqueID Then
                                            If d_asg.Cost9.Equals(asgn.Cost9) Then Exit For
                                            d_asg.Cost9 = asgn.Cost9
                                            Exit For
                                        End If
                                    Next
                                Else
                                    asgn.Resource.Assignments.UniqueID(asgn.UniqueID).Cost9 = cost_
                                End If
                            Catch
                            End Try
                            ' The task field is set last, after the assignment and its
                            ' resource-side copy.
                            Sel_task.Cost9 = cost_
                        ElseIf Paid_Type = "cost10" Then
                            asgn.Cost10 = cost_
                            Try
                                If asgn.Resource.Enterprise Then
                                    For Each d_asg As Microsoft.Office.Interop.MSProject.Assignment In asgn.Resource.Assignments
                                        If d_asg.UniqueID = asgn.UniqueID Then
                                            If d_asg.Cost10.Equals(asgn.Cost10) Then Exit For
                                            d_asg.Cost10 = asgn.Cost10
                                            Exit For
                                        End If
                                    Next
                                Else
                                    asgn.Resource.Assignments.UniqueID(asgn.UniqueID).Cost10 = cost_
                                End If
                            Catch
                            End Try
                            Sel_task.Cost10 = cost_
                            ' After a cost10 change, Number17 is recomputed as amount / base,
                            ' using the same choice of base as the percentage edits. With Flag16
                            ' set, the base is the outline parent's subcontractor cost; otherwise
                            ' it is GetSubConCostIN. Example: 15000 against 60000 gives 0.25. A
                            ' zero base leaves Number17 unchanged.
                            If Sel_task.Flag16 Then
                                Dim useful_cost As Double = 0
                                GetSummaryTaskSubconCost(Sel_task.OutlineParent, asgn.Resource, useful_cost)
                                If Not useful_cost.Equals(0.0) Then
                                    Dim newper As Double
                                    newper = cost_ / useful_cost
                                    Sel_task.Number17 = newper
                                    asgn.Number17 = newper
                                    ' Number17 is copied to the resource-side assignment in the
                                    ' same way as the cost fields above, and errors are ignored
                                    ' here too.
                                    Try
                                        If asgn.Resource.Enterprise Then
                                            For Each d_asg As Microsoft.Office.Interop.MSProject.Assignment In asgn.Resource.Assignments
                                                If d_asg.UniqueID = asgn.UniqueID Then
                                                    If d_asg.Number17.Equals(newper) Then Exit For
                                                    d_asg.Number17 = newper
                                                    Exit For
                                                End If
                                            Next
                                        Else
                                            asgn.Resource.Assignments.UniqueID(asgn.UniqueID).Number17 = newper
                                        End If
                                    Catch
                                    End Try
                                End If
                            Else
                                Dim useful_cost As Double = Me.GetSubConCostIN(asgn.Resource.ID)
                                If Not useful_cost.Equals(0.0) Then
                                    Dim newper As Double
                                    newper = cost_ / useful_cost
                                    Sel_task.Number17 = newper
                                    asgn.Number17 = newper
                                    Try
                                        If asgn.Resource.Enterprise Then
                                            For Each d_asg As Microsoft.Office.Interop.MSProject.Assignment In asgn.Resource.Assignments
                                                If d_asg.UniqueID = asgn.UniqueID Then
                                                    If d_asg.Number17.Equals(newper) Then Exit For
                                                    d_asg.Number17 = newper
                                                    Exit For
                                                End If
                                            Next
                                        Else
                                            asgn.Resource.Assignments.UniqueID(asgn.UniqueID).Number17 = newper
                                        End If
                                    Catch
                                    End Try
                                End If

                            End If
                        End If
                        ' Runs after both cost9 and cost10 writes. The bottom panel is then
                        ' redrawn for this assignment's resource, even if another subcontractor
                        ' was being shown.
                        SetdResCostAsgValuesEqualToTask(asgn)
                        UpdateFinanceOnBottom(asgn.Resource)
                    End If
                    ' Value goes back to the caller as currency text, which AfterEdit and the
                    ' paste handler put into the cell.
                    Value = Format(cost_, PPInterop.FormatCurrency())
                Else
                    ' A summary task cannot hold a paid amount, so the change is rejected without
                    ' a message.
                    ChangePaid = True

                End If
            End If
        Else
            MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_Paid)
            ChangePaid = True
        End If
    End Function 'ChangePaid

    ''' <summary>
    ''' Sets the lag of the link to the parent row's task (found by UniqueID) from the nested row's
    ''' predecessor. The grid value is passed straight to dep.Lag, and the cell then shows the lag
    ''' converted from minutes to days. In an 8-hour-day project, 960 minutes shows as 960 / (60 *
    ''' 8) = 2 days. If no matching link is found, nothing changes and the edit stands.
    ''' </summary>
    Private Sub ChangeLag(Row As WinFrame.WinGrid.GridRow, e As WinFrame.WinGrid.GridAfterEditEventArgs)
        pj = Globals.Connect.Application.ActiveProject
        Dim task As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.UniqueID(CLng(Row.Cells(TaskID.Index).Text))
        ' Nested rows hold the predecessor's Task.ID, not its UniqueID, so Tasks.Item is used for
        ' this lookup.
        Dim task_pred As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.Item(CLng(e.Row.Cells(e.Row.Grid.Columns("TaskID_Nested").Index).Text))
        For Each dep As Microsoft.Office.Interop.MSProject.TaskDependency In task.TaskDependencies
            If task_pred.ID = dep.From.ID Then
                Try
                    dep.Lag = e.Value
                    e.Value = Format(dep.Lag / (60 * pj.HoursPerDay), String.Format("# ##0.## {0}", My.Resources.DALREBEXLoc_strings.Day_sh))
                    Exit Sub
                Catch
                    MsgBox(My.Resources.DALREBEXLoc_messages.PAYChangLag, MsgBoxStyle.Critical)
                    e.Cancel = True
                    Exit Sub
                End Try
            End If
        Next
    End Sub 'ChangeLag

    ''' <summary>
    ''' Reads the Subcontractor and TaskID cells of the first selected element, which may be a row
    ''' or one of three cell types. It then updates the bottom panel for the resource of the task's
    ''' first Flag20 assignment. Any other element type leaves TasID at 0, and the handler does
    ''' nothing.
    ''' </summary>
    Private Sub WinGrid1_SelectionChanged(sender As Object, e As WinFrame.WinGrid.SelectionChangedEventArgs) Handles SGrid_Payments.SelectionChanged
        If SGrid_Payments.SelectedElements.Count = 0 Then Exit Sub
        Dim Subconstr As String = String.Empty
        Dim TasID As Long
        Dim obj As Object = SGrid_Payments.SelectedElements(0)
        Dim grt As Type = obj.GetType
        If grt Is GetType(WinFrame.WinGrid.GridRow) Then
            Dim Row As WinFrame.WinGrid.GridRow = CType(obj, WinFrame.WinGrid.GridRow)
            Subconstr = CStr(Row.GetCellValue(Subcontractor))
            TasID = CLng(Row.GetCellValue(TaskID))
        ElseIf grt Is GetType(WinFrame.WinGrid.GridCell) OrElse grt Is GetType(WinFrame.WinGrid.Specialized.GridDoubleCell) OrElse grt Is GetType(WinFrame.WinGrid.Specialized.GridDateTimeCell) Then
            Dim Cell As WinFrame.WinGrid.GridCell = CType(obj, WinFrame.WinGrid.GridCell)
            Subconstr = CStr(Cell.ParentRow.GetCellValue(Subcontractor))
            TasID = CLng(Cell.ParentRow.GetCellValue(TaskID))
        End If
        If TasID <> 0 Then
            Dim SelResource As Microsoft.Office.Interop.MSProject.Resource = Nothing
            ' TaskID cells hold UniqueIDs, but TaskID_Selected stores a Task.ID, so the comparison
            ' below uses SelTask.ID.
            Dim SelTask As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.UniqueID(TasID)
            For Each asg As Microsoft.Office.Interop.MSProject.Assignment In SelTask.Assignments
                If asg.Flag20 Then
                    SelResource = asg.Resource
                    Exit For
                End If
            Next
            ' A task with no Flag20 assignment changes neither the panel nor TaskID_Selected.
            If SelResource IsNot Nothing Then
                If Subconstr <> SubconSelected Then
                    UpdateFinanceOnBottom(SelResource)
                    SubconSelected = Subconstr
                Else
                    If SelTask.ID <> TaskID_Selected Then
                        Dim sumtask_cost As Double = 0
                        GetSummaryTaskSubconCost(SelTask.OutlineParent, SelResource, sumtask_cost)
                        ' A zero result is shown as a plain "0" rather than as formatted currency.
                        If sumtask_cost.Equals(0.0) Then
                            Label6_CostINSumValue.Text = "0"
                        Else
                            Label6_CostINSumValue.Text = Format(sumtask_cost, PPInterop.FormatCurrency())
                        End If
                    End If
                End If
                TaskID_Selected = SelTask.ID
            End If
        End If

    End Sub 'WinGrid1_SelectionChanged

    ''' <summary>
    ''' Fills the bottom panel for resource res. When a row or cell is selected, the summary-cost
    ''' label first shows res's cost under the selected task's outline parent, and any error in that
    ''' step is ignored. The method then totals res's Flag20 assignments on non-summary tasks. Tasks
    ''' in the CON or PRC Text29 lists add Cost5, Cost4 and Number19 to cost, actual and acts. Tasks
    ''' in the PAY list add Cost10 to payments, and tasks in neither list are skipped.
    ''' </summary>
    Public Sub UpdateFinanceOnBottom(res As Microsoft.Office.Interop.MSProject.Resource)
        Dim Payments, CostIN, ActualIN, ActsIN As Double 'деньги
        If SGrid_Payments.SelectedElements.Count <> 0 Then
            Dim Subconstr As String = String.Empty
            Dim TasID As Long
            Dim obj As Object = SGrid_Payments.SelectedElements(0)
            Dim grt As Type = obj.GetType
            If grt Is GetType(WinFrame.WinGrid.GridRow) Then
                Dim Row As WinFrame.WinGrid.GridRow = CType(obj, WinFrame.WinGrid.GridRow)
                Subconstr = CStr(Row.GetCellValue(Subcontractor))
                TasID = CLng(Row.GetCellValue(TaskID))
            ElseIf grt Is GetType(WinFrame.WinGrid.GridCell) OrElse grt Is GetType(WinFrame.WinGrid.Specialized.GridDoubleCell) OrElse grt Is GetType(WinFrame.WinGrid.Specialized.GridDateTimeCell) Then
                Dim Cell As WinFrame.WinGrid.GridCell = CType(obj, WinFrame.WinGrid.GridCell)
                Subconstr = CStr(Cell.ParentRow.GetCellValue(Subcontractor))
                TasID = CLng(Cell.ParentRow.GetCellValue(TaskID))
            End If
            If TasID <> 0 Then
                Dim Sumtask As Microsoft.Office.Interop.MSProject.Task
                Dim SumtaskCost As Double
                Try
                    ' A top-level task may have no outline parent. In that case the label keeps
                    ' its previous text.
                    Sumtask = pj.Tasks.UniqueID(TasID).OutlineParent
                    If Sumtask IsNot Nothing Then
                        GetSummaryTaskSubconCost(Sumtask, res, SumtaskCost)
                        If SumtaskCost.Equals(0.0) Then
                            Label6_CostINSumValue.Text = CStr(0)
                        Else
                            Label6_CostINSumValue.Text = Format(SumtaskCost, PPInterop.FormatCurrency())
                        End If
                    End If
                Catch
                End Try

            End If
        End If
        For Each asg As Microsoft.Office.Interop.MSProject.Assignment In res.Assignments
            If asg.Flag20 AndAlso Not asg.Task.Summary Then
                If CheckInStr("CON,СМР,БМР", asg.Task.Text29) OrElse CheckInStr("PRC,Закупки,Закупівлі", asg.Task.Text29) Then
                    CostIN += asg.Cost5
                    ActualIN += asg.Cost4
                    ActsIN += asg.Number19
                ElseIf CheckInStr("PAY,Платеж,Платіж", asg.Task.Text29) Then
                    Payments += asg.Cost10
                End If
            End If
        Next
        GroupBox1_Subcon.Text = res.Name
        Label1_PaymentsValue.Text = Format(Payments, PPInterop.FormatCurrency())
        Label2_CostINValue.Text = Format(CostIN, PPInterop.FormatCurrency())
        Label3_FactINValue.Text = Format(ActualIN, PPInterop.FormatCurrency())
        Label4_ActsINValue.Text = Format(ActsIN, PPInterop.FormatCurrency())

        ' Compares the two totals to the cent and shows the larger of payments and cost in red.
        ' Example: 10000.004 and 10000.001 both round to 10000.00, so neither is red. Payments of
        ' 12000 against a cost of 10000 turn payments red.
        If Math.Round(Payments, 2) = Math.Round(CostIN, 2) Then
            Label1_PaymentsValue.ForeColor = ForeColor
            Label2_CostINValue.ForeColor = ForeColor
        Else
            If Payments > CostIN Then
                Label1_PaymentsValue.ForeColor = Color.Red
                Label2_CostINValue.ForeColor = ForeColor
            Else
                Label2_CostINValue.ForeColor = Color.Red
                Label1_PaymentsValue.ForeColor = ForeColor
            End If
        End If

    End Sub 'UpdateFinanceOnBottom


#Region "Context menu"

    ''' <summary>
    ''' Builds the menu for one selected top-level cell, and cancels the menu for anything else or
    ''' on any exception. Items are addressed by position, from 0 to 3. In the TaskName column of a
    ''' non-summary task, items 0 and 3 are shown, and item 2 only when the task has progress. In
    ''' the Subcontractor column of a task with 0% complete, only item 1 is shown, holding a list of
    ''' selectable resources.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Try
            ' Only an element whose exact type is GridCell qualifies. The specialized double and
            ' date cells that SelectionChanged accepts do not, so the menu is cancelled on them.
            If SGrid_Payments.ActiveGrid.SelectedElementCount = 1 AndAlso SGrid_Payments.ActiveGrid.SelectedElements(0).GetType Is GetType(WinFrame.WinGrid.GridCell) Then
                Dim gcell As WinFrame.WinGrid.GridCell = CType(SGrid_Payments.ActiveGrid.SelectedElements(0), WinFrame.WinGrid.GridCell)
                If Not gcell.ParentRow.Grid.IsNested Then
                    Dim task_ As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.UniqueID(CLng(gcell.ParentRow.Cells(TaskID.Index).Text))

                    Select Case gcell.ParentColumn.DataPropertyName
                        Case TaskName.DataPropertyName
                            If Not task_.Summary Then
                                Me.ContextMenuStrip1.Items(0).Visible = True
                                Me.ContextMenuStrip1.Items(1).Visible = False
                                Me.ContextMenuStrip1.AutoSize = True
                                Me.TSM1_AddTaskLink.Text = My.Resources.DALREBEXLoc_strings.cm_PAY_TaskName
                                Me.ContextMenuStrip1.Items(2).Visible = Not task_.PercentComplete.Equals(0)
                                ContextMenuStrip1.Items(3).Visible = True
                                ' When the form's own task is not a summary, inserting after the
                                ' selected row is disabled.
                                If Not inTask.Summary Then
                                    AfterSelectedToolStripMenuItem.Enabled = False
                                End If
                            Else
                                e.Cancel = True
                            End If
                        Case Subcontractor.DataPropertyName
                            If task_.PercentComplete = 0 Then
                                ' The supplier can be changed only before work starts, and only
                                ' when the row has no nested rows or its first nested row is a
                                ' NestedGridRow.
                                If gcell.ParentRow.NestedRows.Count = 0 OrElse gcell.ParentRow.NestedRows(0).GetType Is GetType(WinFrame.WinGrid.NestedGridRow) Then
                                    Me.ContextMenuStrip1.Items(0).Visible = False
                                    Me.ContextMenuStrip1.Items(1).Visible = True
                                    Me.ContextMenuStrip1.Items(2).Visible = False
                                    ContextMenuStrip1.Items(3).Visible = False
                                    Me.TSMI2_ChngSupplier.DropDownItems.Clear()
                                    Me.TSMI2_ChngSupplier.Text = My.Resources.DALREBEXLoc_strings.cm_PAY_Subcontr
                                    Me.TSMI2_ChngSupplier.AutoSize = True
                                    Me.ContextMenuStrip1.AutoSize = True
                                    Dim FlagResources As Boolean = False
                                    Dim FlagNo_ResCl As Boolean = False
                                    Dim ad_num As Long
                                    ' For enterprise projects, whether checked out or read-only,
                                    ' the constant of the Flag17_Res custom field is looked up. If
                                    ' that field is missing, enterprise resources fall back to the
                                    ' local Flag17 check.
                                    If pj.Type = Microsoft.Office.Interop.MSProject.PjProjectType.pjProjectTypeEnterpriseCheckedOut OrElse pj.Type = Microsoft.Office.Interop.MSProject.PjProjectType.pjProjectTypeEnterpriseReadOnly Then
                                        Try
                                            ad_num = pj.Application.FieldNameToFieldConstant(DALREBEX_Constants.Flag17_Res, Microsoft.Office.Interop.MSProject.PjFieldType.pjResource)
                                        Catch
                                            FlagNo_ResCl = True
                                        End Try
                                        FlagResources = True
                                    End If

                                    Using dtSource As New DataTable("ResToBeSelected")
                                        dtSource.Columns.Add("ResName", GetType(String))
                                        dtSource.Columns.Add("Notes", GetType(String))

                                        ' Candidates are named, non-budget material resources that
                                        ' are not already on the task. An enterprise resource is
                                        ' listed unless its Flag17_Res value is one of the three
                                        ' "no" texts. A local resource, or any resource in a
                                        ' non-enterprise project, must have Flag17 set.
                                        For Each res As Microsoft.Office.Interop.MSProject.Resource In pj.Resources
                                            If res IsNot Nothing AndAlso Not res.Budget AndAlso Not String.IsNullOrEmpty(res.Name) AndAlso res.Type = Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial Then
                                                Dim exists_this_res_to_task As Boolean = False
                                                For Each asg As Microsoft.Office.Interop.MSProject.Assignment In task_.Assignments
                                                    If asg.ResourceID = res.ID Then
                                                        exists_this_res_to_task = True
                                                        Exit For
                                                    End If
                                                Next
                                                If Not exists_this_res_to_task Then
                                                    If FlagResources Then
                                                        If res.Enterprise AndAlso Not FlagNo_ResCl Then
                                                            Dim ListVtr As String = res.GetField(ad_num)
                                                            If ListVtr <> "Нет" AndAlso ListVtr <> "No" AndAlso ListVtr <> "Ні" Then
                                                                Dim NewRow As DataRow = dtSource.NewRow
                                                                NewRow("ResName") = res.Name
                                                                NewRow("Notes") = res.Notes
                                                                dtSource.Rows.Add(NewRow)
                                                            End If
                                                        ElseIf res.Flag17 Then
                                                            Dim NewRow As DataRow = dtSource.NewRow
                                                            NewRow("ResName") = res.Name
                                                            NewRow("Notes") = res.Notes
                                                            dtSource.Rows.Add(NewRow)
                                                        End If

                                                    Else
                                                        If res.Flag17 Then
                                                            Dim NewRow As DataRow = dtSource.NewRow
                                                            NewRow("ResName") = res.Name
                                                            NewRow("Notes") = res.Notes
                                                            dtSource.Rows.Add(NewRow)
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        Next 'res
                                        dtSource.DefaultView.Sort = "ResName"

                                        ' More than 30 candidates are grouped into submenus by
                                        ' their upper-cased first letter, built in sorted order.
                                        ' Each letter's submenu is created once, when its first
                                        ' name is reached, and filled by a LIKE query on that
                                        ' letter. Example: 40 names starting with A, B or C give
                                        ' three submenus, while 30 or fewer names are listed flat.
                                        If dtSource.Rows.Count > 30 Then
                                            For Each dr As DataRowView In dtSource.DefaultView
                                                Dim frst As Char = Char.ToUpper(dr("ResName").ToString().First)
                                                Dim FoundItem As ToolStripDropDownItem = Nothing
                                                For Each obj As Object In TSMI2_ChngSupplier.DropDownItems
                                                    Dim item As ToolStripDropDownItem = CType(obj, ToolStripDropDownItem)
                                                    If Char.ToUpper(item.Text.First) = frst Then
                                                        FoundItem = item
                                                        Exit For
                                                    End If
                                                Next
                                                If FoundItem Is Nothing Then
                                                    Dim Item As ToolStripDropDownItem = CType(TSMI2_ChngSupplier.DropDownItems.Add(frst), ToolStripDropDownItem)
                                                    ' Clicks inside a letter submenu are raised by that
                                                    ' submenu, so the same handler is attached to it.
                                                    AddHandler Item.DropDownItemClicked, AddressOf TSMI2_ChngSupplier_Changed
                                                    Dim resSelected As DataRow()
                                                    resSelected = dtSource.Select(String.Format("ResName LIKE '{0}%'", frst), "ResName")
                                                    For i As Integer = 0 To resSelected.Length - 1
                                                        Dim drr As DataRow = resSelected(i)
                                                        ' A failure while adding one name is ignored, so the
                                                        ' rest of the list still builds.
                                                        Try
                                                            Item.DropDownItems.Add(drr("ResName")).ToolTipText = CStr(drr("Notes"))
                                                        Catch ex As Exception
                                                        End Try

                                                    Next
                                                End If
                                            Next
                                        Else
                                            For Each dr As DataRowView In dtSource.DefaultView
                                                Try
                                                    TSMI2_ChngSupplier.DropDownItems.Add(dr("ResName")).ToolTipText = CStr(dr("Notes"))
                                                Catch ex As Exception
                                                End Try
                                            Next
                                        End If
                                        ' An empty list shows a tooltip instead of items.
                                        If TSMI2_ChngSupplier.HasDropDownItems Then
                                            TSMI2_ChngSupplier.ToolTipText = ""
                                        Else
                                            TSMI2_ChngSupplier.ToolTipText = My.Resources.DALREBEXLoc_strings.cm_AddSubContRes
                                        End If

                                        ' In enterprise projects, an item named _GetFromResCenter
                                        ' and a separator are inserted at the top. The click
                                        ' handler recognises that item by its name.
                                        If FlagResources Then
                                            Dim Item1 As New ToolStripMenuItem With {.Text = My.Resources.DALREBEXLoc_strings.cm_SelResCentre, .Name = "_GetFromResCenter", .ToolTipText = My.Resources.DALREBEXLoc_strings.cm_ttEntChngSupplier, .Image = My.Resources.DALREBEX_Resources.BuildTeam}
                                            Dim Item2 As New ToolStripSeparator
                                            TSMI2_ChngSupplier.DropDownItems.Insert(0, Item1)
                                            TSMI2_ChngSupplier.DropDownItems.Insert(1, Item2)
                                        End If
                                    End Using

                                Else
                                    e.Cancel = True
                                    Exit Sub
                                End If
                            Else
                                e.Cancel = True
                                Exit Sub
                            End If
                        Case Else
                            e.Cancel = True
                            Exit Sub
                    End Select
                Else
                    e.Cancel = True
                    Exit Sub
                End If
            Else
                e.Cancel = True
                Exit Sub
            End If
        Catch ex As Exception
            e.Cancel = True
        End Try
    End Sub 'ContextMenuStrip1_Opening

    ''' <summary>
    ''' The link item reuses Button2_Click, which asks for a predecessor ID.
    ''' </summary>
    Private Sub TSM1_AddTaskLink_Click(sender As System.Object, e As System.EventArgs) Handles TSM1_AddTaskLink.Click
        Button2_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Links task TaskIDPred (a Task.ID) as a finish-to-start predecessor of the row's task (found
    ''' by UniqueID), then rebuilds the row's nested grid of predecessors. It returns True only when
    ''' the link is made. It returns False with a message when the row's task is a summary, when the
    ''' predecessor is missing or a summary, or when linking fails; TaskIDPred 0 returns False
    ''' without a message. The rebuilt grid lists every predecessor with its lag in days and marks
    ''' the new one with " *".
    ''' </summary>
    Private Function TaskLinkPlat(Row As WinFrame.WinGrid.GridRow, TaskIDPred As Long) As Boolean
        pj = Globals.Connect.Application.ActiveProject
        Dim TaskIDSuc As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.UniqueID(CLng(Row.Cells(TaskID.Index).Text))
        If TaskIDSuc.Summary Then
            MsgBox(My.Resources.DALREBEXLoc_strings.TaskLinkPlat_selNotSumm)
            Return False
        End If
        If TaskIDPred <> 0 Then
            Dim TaskPred As Microsoft.Office.Interop.MSProject.Task = Nothing
            Try
                TaskPred = pj.Tasks.Item(TaskIDPred)
            Catch
            End Try
            If Not IsNothing(TaskPred) Then
                If Not TaskPred.Summary Then
                    Try
                        TaskIDSuc.LinkPredecessors(TaskPred, Microsoft.Office.Interop.MSProject.PjTaskLinkType.pjFinishToStart)
                    Catch ex As Exception
                        MsgBox(ex.Message, vbExclamation)
                        Return False
                    End Try
                    ' Rows are removed from the last one down, so the indexes of the rows still to
                    ' be removed do not shift.
                    If Row.NestedRows.Count <> 0 Then
                        For i As Integer = Row.NestedRows.Count - 1 To 0 Step -1
                            Row.NestedRows.Remove(Row.NestedRows(i))
                        Next
                    End If
                    Dim NestedRowStart As New WinFrame.WinGrid.NestedGridRow With {.AllowEditing = True}
                    DALREBEX_Grid_Payments_LoadRefresh.NestedBuilderPlat(NestedRowStart)
                    Dim NestedRowStartChild As WinFrame.WinGrid.GridRow
                    For Each TaskDepend As Microsoft.Office.Interop.MSProject.TaskDependency In TaskIDSuc.TaskDependencies
                        NestedRowStartChild = NestedRowStart.NestedGrid.NewRow
                        NestedRowStartChild.SetCellValue(NestedRowStart.NestedGrid.Columns("TaskID_Nested"), TaskDepend.From.ID)
                        NestedRowStartChild.SetCellValue(NestedRowStart.NestedGrid.Columns("Task_Nested"), TaskDepend.From.Name)
                        ' Uses the same minutes-to-days display as ChangeLag, so both show lags
                        ' the same way.
                        NestedRowStartChild.SetCellValue(NestedRowStart.NestedGrid.Columns("Lag_Nested"), Format(TaskDepend.Lag / (60 * pj.HoursPerDay), String.Format("# ##0.## {0}", My.Resources.DALREBEXLoc_strings.Day_sh)))
                        NestedRowStartChild.SetCellValue(NestedRowStart.NestedGrid.Columns("Start_Nested"), TaskDepend.From.Start)
                        NestedRowStartChild.SetCellValue(NestedRowStart.NestedGrid.Columns("Finish_Nested"), TaskDepend.From.Finish)
                        NestedRowStart.NestedGrid.Rows.Add(NestedRowStartChild)
                        If TaskPred.ID = TaskDepend.From.ID Then
                            NestedRowStartChild.SetCellValue(NestedRowStart.NestedGrid.Columns("Task_Nested"), TaskDepend.From.Name & " *")
                        End If
                        NestedRowStartChild = Nothing
                    Next 'TaskDepend
                    ' The grey trailing "*" row is what AfterEdit recognises as the place to type
                    ' a new predecessor ID.
                    NestedRowStartChild = NestedRowStart.NestedGrid.NewRow
                    NestedRowStartChild.Cells(NestedRowStart.NestedGrid.Columns("Task_Nested").Index).ForeColor = Color.Gray
                    NestedRowStartChild.Cells(NestedRowStart.NestedGrid.Columns("TaskID_Nested").Index).ForeColor = Color.Gray
                    NestedRowStartChild.SetCellValue(NestedRowStart.NestedGrid.Columns("TaskID_Nested"), "*")
                    NestedRowStartChild.SetCellValue(NestedRowStart.NestedGrid.Columns("Task_Nested"), My.Resources.DALREBEXLoc_messages.NewTask)
                    NestedRowStart.NestedGrid.Rows.Add(NestedRowStartChild)
                    NestedRowStartChild = Nothing
                    Row.NestedRows.Add(NestedRowStart)
                    Return True
                Else
                    MsgBox(My.Resources.DALREBEXLoc_strings.TaskLinkPlat_idNotSumm, vbOKOnly)
                    Return False
                End If
            Else
                MsgBox(My.Resources.DALREBEXLoc_strings.TaskLinkPlat_idNotFound, vbOKOnly)
                Return False
            End If
        Else
            Return False
        End If
    End Function 'TaskLinkPlat

    ''' <summary>
    ''' Finds the top-level row for the focused element from its ToString text. The element may be a
    ''' row, a row's inner element, or a cell; for a cell inside a nested grid, it climbs out to the
    ''' parent row. Any other element shows a message. The method then asks for a predecessor ID and
    ''' links it inside one undo transaction. Val turns non-numeric or empty input, including a
    ''' cancelled InputBox, into 0, which TaskLinkPlat treats as no link.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
        Dim StrFocusedElement As String = UCase(SGrid_Payments.FocusedElement.ToString)
        Dim RowForPasteAfter As WinFrame.WinGrid.GridRow
        If Mid(StrFocusedElement, 1, 7) = "GRIDROW" Then
            If Mid(StrFocusedElement, 1, 11) = "GRIDROW: {}" Then
                RowForPasteAfter = CType(CType(SGrid_Payments.FocusedElement, WinFrame.WinGrid.GridElement).ParentElement, WinFrame.WinGrid.GridRow)
            Else
                RowForPasteAfter = CType(SGrid_Payments.FocusedElement, WinFrame.WinGrid.GridRow)
            End If
        ElseIf StrFocusedElement = "WINFRAME.WINGRID.GRIDCELL" Then
            RowForPasteAfter = CType(CType(SGrid_Payments.FocusedElement, WinFrame.WinGrid.GridElement).ParentElement, WinFrame.WinGrid.GridRow)
            If RowForPasteAfter.Grid.IsNested Then
                RowForPasteAfter = CType(CType(RowForPasteAfter.Grid.ParentElement, WinFrame.WinGrid.GridElement).ParentElement, WinFrame.WinGrid.GridRow)
            End If
        Else
            MsgBox(My.Resources.DALREBEXLoc_messages.PAYButton2)
            Exit Sub
        End If
        Dim TaskIDPred As Long = CLng(Val(InputBox(String.Format(My.Resources.DALREBEXLoc_messages.PAYButton2_IB, RowForPasteAfter.Cells(TaskName.Index).Text), My.Resources.DALREBEXLoc_messages.PAYButton2_IBTitle)))
        pj.Application.OpenUndoTransaction(undo_pay_prfx, Guid.NewGuid())

        TaskLinkPlat(RowForPasteAfter, TaskIDPred)
        pj.Application.CloseUndoTransaction()
        OpenedFormsGridUpdate(pj)
    End Sub

    ''' <summary>
    ''' Replaces the subcontractor of the selected row's task with the clicked resource. For the
    ''' _GetFromResCenter item, it opens DALREBEX_GetResFromEntResCenterSC instead. The resource is
    ''' matched by name among the same kind of resources the menu offered. If the resource is
    ''' already on the task, nothing changes. Otherwise it is assigned and given the row's paid
    ''' amount, the other assignments are deleted and the remaining one gets Flag20, all in one undo
    ''' transaction. Errors are shown in a message.
    ''' </summary>
    Private Sub TSMI2_ChngSupplier_Changed(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TSMI2_ChngSupplier.DropDownItemClicked
        Try
            If e.ClickedItem.Name = "_GetFromResCenter" Then
                Using newResFromEnterprCollection As New DALREBEX_GetResFromEntResCenterSC(pj)
                newResFromEnterprCollection.ShowDialog(Me)
                End Using
            Else
                Dim newRes As Microsoft.Office.Interop.MSProject.Resource = Nothing
                For Each xRes As Microsoft.Office.Interop.MSProject.Resource In pj.Resources
                    If xRes IsNot Nothing AndAlso Not xRes.Budget AndAlso Not String.IsNullOrEmpty(xRes.Name) AndAlso xRes.Type = Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial AndAlso xRes.Name = e.ClickedItem.Text Then
                        newRes = xRes
                        Exit For
                    End If
                Next
                If newRes IsNot Nothing Then
                    ' The target row is taken from the current selection. If that is not a single
                    ' GridCell, the cast throws into the Catch.
                    Dim gcell As WinFrame.WinGrid.GridCell = CType(SGrid_Payments.ActiveGrid.SelectedElements(0), WinFrame.WinGrid.GridCell)
                    Dim task_ As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.UniqueID(CLng(gcell.ParentRow.Cells(TaskID.Index).Text))
                    Dim resEx As Boolean = False
                    For Each asg As Microsoft.Office.Interop.MSProject.Assignment In task_.Assignments
                        If asg.Resource.ID = newRes.ID Then
                            resEx = True
                            Exit For
                        End If
                    Next
                    If Not resEx Then
                        Dim gen_guid_ As Guid = Guid.NewGuid()
                        pj.Application.OpenUndoTransaction(undo_pay_prfx, gen_guid_)
                        Dim asg As Microsoft.Office.Interop.MSProject.Assignment = task_.Assignments.Add(, newRes.ID)
                        Dim changed As Boolean = False
                        Dim value_paid As Double
                        ' PaidIN is used when it parses to a non-zero amount. The changed flag
                        ' records that choice, so the loop below writes the same side again on the
                        ' kept assignment.
                        If PPInterop.ParseNumber(gcell.ParentRow.Cells(PaidIN.Index).GetValue, value_paid) AndAlso value_paid <> 0 Then 'cost9 Состоялось изменение в ячейке объем внутренние
                            asg.Cost9 = value_paid
                            asg.Cost10 = 0
                            changed = True
                        ElseIf PPInterop.ParseNumber(gcell.ParentRow.Cells(PaidOUT.Index).GetValue, value_paid) OrElse value_paid <> 0 Then
                            asg.Cost10 = value_paid
                            asg.Cost9 = 0
                        End If
                        If task_.Assignments.Count > 1 Then
                            ' Deleting from the last index down keeps the lower indexes valid for
                            ' the rest of the loop.
                            For i As Integer = task_.Assignments.Count To 1 Step -1
                                Dim asgment As Microsoft.Office.Interop.MSProject.Assignment = task_.Assignments(i)
                                If asgment.Index <> asg.Index Then
                                    asgment.Delete()
                                Else
                                    asgment.Flag20 = True
                                    asg.Flag20 = True
                                    If changed Then
                                        asgment.Cost9 = value_paid
                                        asgment.Cost10 = 0
                                    Else
                                        asgment.Cost10 = value_paid
                                        asgment.Cost9 = 0
                                    End If
                                    DALREBEX_Main.SetdResCostAsgValuesEqualToTask(asgment)
                                    UpdateFinanceOnBottom(asgment.Resource)
                                End If
                            Next
                        ElseIf task_.Assignments.Count = 1 AndAlso Not task_.Assignments.Item(1).Flag20 Then
                            task_.Assignments.Item(1).Flag20 = True
                            asg.Flag20 = True
                        End If

                        pj.Application.CloseUndoTransaction()
                        Button2_Undo.Enabled = True
                    End If
                    ' The other forms are refreshed even when the resource was already assigned.
                    OpenedFormsGridUpdate(pj)
                End If
            End If
        Catch er As Exception
            MsgBox(String.Format("{2}: {0}{1}", vbCrLf, er.Message, My.Resources.DALREBEXLoc_strings.Err), , My.Resources.DALREBEXLoc_messages.PAYDropDown)
        End Try

    End Sub

    ''' <summary>
    ''' Opens DALREBEX_Grid_Payments_GOP modally with this form as owner and disposes it when it
    ''' closes.
    ''' </summary>
    Private Sub TSMI3_CreateGOP_Click(sender As System.Object, e As System.EventArgs) Handles TSMI3_CreateGOP.Click
        Using payGOP As New DALREBEX_Grid_Payments_GOP
            payGOP.ShowDialog(Me)
        End Using
    End Sub

#Region "Добавление новой задачи"
    ''' <summary>
    ''' Inserts a new payment task at the selected task's ID position, so it lands above that task,
    ''' and copies Text29 to it. If Tasks.Add nested the new task deeper, it is lifted to the
    ''' selected task's outline level. When the selected task has exactly one assignment, that
    ''' resource is also assigned to the new task. AsgBeforeChangeEventAllow is cleared during the
    ''' work and restored on success or exception.
    ''' </summary>
    Private Sub BeforeSelectedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeforeSelectedToolStripMenuItem.Click
        Dim falg_ev_allow As Boolean = False
        Try
            If SGrid_Payments.ActiveGrid.SelectedElementCount = 1 AndAlso SGrid_Payments.ActiveGrid.SelectedElements(0).GetType Is GetType(WinFrame.WinGrid.GridCell) Then
                Dim gcell As WinFrame.WinGrid.GridCell = CType(SGrid_Payments.ActiveGrid.SelectedElements(0), WinFrame.WinGrid.GridCell)
                Dim task_ As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.UniqueID(CLng(gcell.ParentRow.GetCellValue(TaskID)))
                If task_ IsNot Nothing Then
                    falg_ev_allow = AsgBeforeChangeEventAllow
                    If falg_ev_allow Then AsgBeforeChangeEventAllow = AsgBeforeChangeEventAllow Xor True
                    Dim asg_res As Microsoft.Office.Interop.MSProject.Resource = Nothing
                    If task_.Assignments.Count = 1 Then asg_res = task_.Assignments(1).Resource

                    Dim d_task_ As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.Add(My.Resources.DALREBEXLoc_strings.NewPayTask, task_.ID)
                    d_task_.Text29 = task_.Text29
                    If task_.OutlineLevel < d_task_.OutlineLevel Then
                        d_task_.OutlineLevel = task_.OutlineLevel
                    End If
                    ' The grid row is inserted at the selected row's index, under the same parent
                    ' row or at top level. TaskListLoadPayments then reloads the whole grid from
                    ' the project.
                    Dim GrRow As WinFrame.WinGrid.GridRow = SGrid_Payments.NewRow
                    GrRow.SetCellValue(TaskName, My.Resources.DALREBEXLoc_strings.NewPayTask)
                    GrRow.SetCellValue(TaskID, d_task_.UniqueID)
                    If asg_res IsNot Nothing Then
                        Dim d_asg As Microsoft.Office.Interop.MSProject.Assignment = d_task_.Assignments.Add(, asg_res.ID)
                        GrRow.SetCellValue(Subcontractor, asg_res.Name)
                    End If
                    If gcell.ParentRow.ParentRow IsNot Nothing Then
                        gcell.ParentRow.ParentRow.NestedRows.Insert(gcell.ParentRow.Index, GrRow)
                    Else
                        SGrid_Payments.Rows.Insert(gcell.ParentRow.Index, GrRow)
                    End If
                    DALREBEX_Grid_Payments_LoadRefresh.TaskListLoadPayments(inTask, Me)
                    OpenedFormsGridUpdate(pj)
                    TaskID_Selected = d_task_.ID
                    If falg_ev_allow Then AsgBeforeChangeEventAllow = True
                End If
            End If
        Catch ex As Exception
            If falg_ev_allow Then AsgBeforeChangeEventAllow = True
            MsgBox(ex.Message, vbExclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Works like inserting before, but the new task goes at ID + 1, below the selected one, and
    ''' its outline level is not adjusted. It acts only when the selected row is nested under a
    ''' parent row; for a top-level row nothing happens.
    ''' </summary>
    Private Sub AfterSlectedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AfterSelectedToolStripMenuItem.Click
        Dim falg_ev_allow As Boolean = False
        Try
            If SGrid_Payments.ActiveGrid.SelectedElementCount = 1 AndAlso SGrid_Payments.ActiveGrid.SelectedElements(0).GetType Is GetType(WinFrame.WinGrid.GridCell) Then
                Dim gcell As WinFrame.WinGrid.GridCell = CType(SGrid_Payments.ActiveGrid.SelectedElements(0), WinFrame.WinGrid.GridCell)
                If gcell.ParentRow.ParentRow IsNot Nothing Then
                    Dim task_ As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.UniqueID(CLng(gcell.ParentRow.GetCellValue(TaskID)))
                    If task_ IsNot Nothing Then
                        falg_ev_allow = AsgBeforeChangeEventAllow
                        If falg_ev_allow Then AsgBeforeChangeEventAllow = AsgBeforeChangeEventAllow Xor True
                        Dim asg_res As Microsoft.Office.Interop.MSProject.Resource = Nothing
                        If task_.Assignments.Count = 1 Then asg_res = task_.Assignments(1).Resource

                        Dim d_task_ As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.Add(My.Resources.DALREBEXLoc_strings.NewPayTask, task_.ID + 1)
                        d_task_.Text29 = task_.Text29
                        Dim GrRow As WinFrame.WinGrid.GridRow = SGrid_Payments.NewRow
                        GrRow.SetCellValue(TaskName, My.Resources.DALREBEXLoc_strings.NewPayTask)
                        GrRow.SetCellValue(TaskID, d_task_.UniqueID)
                        If asg_res IsNot Nothing Then
                            Dim d_asg As Microsoft.Office.Interop.MSProject.Assignment = d_task_.Assignments.Add(, asg_res.ID)
                            GrRow.SetCellValue(Subcontractor, asg_res.Name)
                        End If
                        If gcell.ParentRow.ParentRow IsNot Nothing Then
                            gcell.ParentRow.ParentRow.NestedRows.Insert(gcell.ParentRow.Index + 1, GrRow)
                        Else
                            SGrid_Payments.Rows.Insert(gcell.ParentRow.Index, GrRow)
                        End If
                        DALREBEX_Grid_Payments_LoadRefresh.TaskListLoadPayments(inTask, Me)
                        OpenedFormsGridUpdate(pj)
                        TaskID_Selected = d_task_.ID
                        If falg_ev_allow Then AsgBeforeChangeEventAllow = True
                    End If
                End If

            End If

        Catch ex As Exception
            If falg_ev_allow Then AsgBeforeChangeEventAllow = True
            MsgBox(ex.Message, vbExclamation)
        End Try

    End Sub
    ''' <summary>
    ''' Creates a payment summary with one child at the selected task's position. The first
    ''' Tasks.Add pushes the selected task down, so task_.ID, read again, is one higher. The second
    ''' task therefore lands between the new summary and the selected task, and OutlineIndent makes
    ''' it the summary's child. Both tasks get the Payment Text29 value, and the summary row is
    ''' shown in bold.
    ''' </summary>
    Private Sub AddSummaryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddSummaryToolStripMenuItem.Click
        Dim falg_ev_allow As Boolean = False
        Try
            If SGrid_Payments.ActiveGrid.SelectedElementCount = 1 AndAlso SGrid_Payments.ActiveGrid.SelectedElements(0).GetType Is GetType(WinFrame.WinGrid.GridCell) Then
                Dim gcell As WinFrame.WinGrid.GridCell = CType(SGrid_Payments.ActiveGrid.SelectedElements(0), WinFrame.WinGrid.GridCell)
                Dim task_ As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.UniqueID(CLng(gcell.ParentRow.GetCellValue(TaskID)))
                If task_ IsNot Nothing Then
                    falg_ev_allow = AsgBeforeChangeEventAllow
                    If falg_ev_allow Then AsgBeforeChangeEventAllow = AsgBeforeChangeEventAllow Xor True

                    Dim d_taskSum_ As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.Add(My.Resources.DALREBEXLoc_strings.NewPayTask, task_.ID)
                    If task_.OutlineLevel < d_taskSum_.OutlineLevel Then d_taskSum_.OutlineLevel = task_.OutlineLevel
                    d_taskSum_.Text29 = My.Resources.DALREBEXLoc_strings.Payment
                    Dim GrRowSum As WinFrame.WinGrid.GridRow = SGrid_Payments.NewRow
                    GrRowSum.SetCellValue(TaskName, My.Resources.DALREBEXLoc_strings.NewPayTask)
                    GrRowSum.SetCellValue(TaskID, d_taskSum_.UniqueID)
                    Dim bold_font As New Drawing.Font(SGrid_Payments.Font.FontFamily, SGrid_Payments.Font.Size, Drawing.FontStyle.Bold)
                    GrRowSum.Cells(SGrid_Payments.Columns("TaskName").Index).Font = bold_font
                    GrRowSum.Cells(SGrid_Payments.Columns("Start").Index).Font = bold_font
                    GrRowSum.Cells(SGrid_Payments.Columns("Progress").Index).Font = bold_font
                    GrRowSum.Cells(SGrid_Payments.Columns("PaidIN").Index).Font = bold_font
                    GrRowSum.Cells(SGrid_Payments.Columns("PaidOUT").Index).Font = bold_font

                    Dim d_task_ As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.Add(My.Resources.DALREBEXLoc_strings.NewPayTask, task_.ID)
                    d_task_.OutlineIndent()
                    d_task_.Text29 = My.Resources.DALREBEXLoc_strings.Payment
                    Dim GrRow As WinFrame.WinGrid.GridRow = SGrid_Payments.NewRow
                    GrRow.SetCellValue(TaskName, My.Resources.DALREBEXLoc_strings.NewPayTask)
                    GrRow.SetCellValue(TaskID, d_task_.UniqueID)
                    If gcell.ParentRow.ParentRow IsNot Nothing Then
                        gcell.ParentRow.ParentRow.NestedRows.Insert(gcell.ParentRow.Index, GrRowSum)
                        ' Inserting GrRowSum moved the selected row down by one, so Index - 1
                        ' addresses the new summary row.
                        gcell.ParentRow.ParentRow.NestedRows(gcell.ParentRow.Index - 1).NestedRows.Add(GrRow)
                    Else
                        SGrid_Payments.Rows.Insert(gcell.ParentRow.Index, GrRowSum)
                        GrRowSum.NestedRows.Add(GrRow)
                    End If
                    DALREBEX_Grid_Payments_LoadRefresh.TaskListLoadPayments(inTask, Me)
                    OpenedFormsGridUpdate(pj)
                    TaskID_Selected = d_taskSum_.ID
                    If falg_ev_allow Then AsgBeforeChangeEventAllow = True

                End If
            End If

        Catch ex As Exception
            If falg_ev_allow Then AsgBeforeChangeEventAllow = True
            MsgBox(ex.Message, vbExclamation)
        End Try
    End Sub
#End Region

#End Region

    ''' <summary>
    ''' Closes whichever form is active, which is this form when its own button was clicked.
    ''' </summary>
    Private Sub Button1_Close_Click(sender As System.Object, e As System.EventArgs) Handles Button1_Close.Click
        Form.ActiveForm.Close()
    End Sub

    ''' <summary>
    ''' Undoes only the latest project action, and only when its name starts with undo_pay_prfx, the
    ''' prefix every transaction in this form uses. The button is enabled again only if the next
    ''' undo item also carries the prefix. Repeated clicks therefore step back through consecutive
    ''' payment changes and stop at the first action with another name.
    ''' </summary>
    Private Sub Button2_Undo_Click(sender As System.Object, e As System.EventArgs) Handles Button2_Undo.Click
        ' The active form is captured before Undo, so focus can be returned to it after
        ' OpenedFormsGridUpdate has redrawn the forms.
        Dim openedForms As Form = Form.ActiveForm
        Button2_Undo.Enabled = False
        If pj.Application.GetUndoListCount > 0 AndAlso pj.Application.GetUndoListItem(1).StartsWith(undo_pay_prfx) Then
            pj.Application.Undo(1)
            OpenedFormsGridUpdate(pj)
            openedForms.Focus()
            If pj.Application.GetUndoListCount > 0 AndAlso pj.Application.GetUndoListItem(1).StartsWith(undo_pay_prfx) Then
                Button2_Undo.Enabled = True
            End If
        End If
    End Sub

    Private Sub Button2_PageSetup_Click(sender As System.Object, e As System.EventArgs) Handles Button2_PageSetup.Click
        Me.SGrid_Payments.PageSetup()
    End Sub

    Private Sub Button3_Print_Click(sender As System.Object, e As System.EventArgs) Handles Button3_Print.Click
        Me.SGrid_Payments.PrintPreview()
    End Sub

End Class
