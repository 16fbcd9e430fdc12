' Runs a dialog where the user marks resources of the current estimate as favourites and sees
' their total cost and share. A grid bound to ResourcesView edits each row's isFavoriteResource
' flag. Each change commits the row, re-runs the measure check through CheckRowState and
' recomputes the favourite total. Five tri-state boxes, each wrapped in a nested cbControl, set
' the flag for a whole category and are linked master to slave. The shared codeModify flag keeps
' handlers from reacting to changes made by code, and OK commits the table and stores the
' auto-load choices.
Namespace Smeta
Public Class LoadFavoriteResources
    Private debugger As SmetaDebug
    Private ar As ARPS

#Region "Обработчики событий"

    ''' <summary>
    ''' Commits pending row edits, then persists the auto-load options; the dialog closes with OK
    ''' only if every step succeeds, otherwise an error is shown and the form stays open.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try
            Me.ResourcesView.Table.AcceptChanges()

            ' The auto-load flag is always written, but the five category flags below are written
            ' only when it is on, so turning it off leaves their last stored values in place.
            SM.settingsStoreManager.SetItem("SmetaLoadResAuto", Me.cbLoadResAuto.Checked.ToString)

            If Me.cbLoadResAuto.Checked Then
                ' A box counts as chosen only when fully Checked; an Indeterminate (mixed) box is
                ' stored as False.
                SM.settingsStoreManager.SetItem("SmetaLoadResAuto_All", (Me.cbSelectAll.CheckState = CheckState.Checked).ToString)
                SM.settingsStoreManager.SetItem("SmetaLoadResAuto_Mat", (Me.cbSelectMat.CheckState = CheckState.Checked).ToString)
                SM.settingsStoreManager.SetItem("SmetaLoadResAuto_Mech", (Me.cbSelectMech.CheckState = CheckState.Checked).ToString)
                SM.settingsStoreManager.SetItem("SmetaLoadResAuto_Work", (Me.cbSelectWork.CheckState = CheckState.Checked).ToString)
                SM.settingsStoreManager.SetItem("SmetaLoadResAuto_Pos", (Me.cbSelectPos.CheckState = CheckState.Checked).ToString)
            End If

            SM.settingsStoreManager.Save()

            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As ResManager.IndexException
            MsgBox("Загрузка невозможна, так как текущий проект содержит ресурсы с пустыми кодами")
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub FavoriteResources_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Cleared first so that, when Sum finds no rows, the share computed later stays 0
            ' instead of using an older total.
            allSmetaCost = 0

            Me.CenterToParent()

            Dim aProject = PPInterop.application.ActiveProject
            Dim financeFmt = "N"
            ' Without an active project, costs use the plain number format N.
            If PPInterop.application.ActiveProject IsNot Nothing Then financeFmt = PPInterop.FormatCurrency()

            ' Расчитать стоимость всей сметы
            Dim defaultCellStyle = New DataGridViewCellStyle()
            defaultCellStyle.Format = financeFmt
            defaultCellStyle.NullValue = Nothing
            SumCost.DefaultCellStyle = defaultCellStyle

            ' Sums SumCost over the whole table, not the filtered view, so hidden and storno rows
            ' count; an empty table gives DBNull and leaves the label unchanged.
            Dim obj As Object = Me.ResourcesView.Table.Compute("Sum(SumCost)", "")
            If obj.GetType IsNot GetType(DBNull) Then
                allSmetaCost = CDbl(obj)
                allSumCostLabel.Text = Format(allSmetaCost, financeFmt)
            End If

            ' Needs allSmetaCost set above, because the favourite share is divided by it.
            ComputeFavoriteResourcesCost()

            If Me.FavoriteResourcesGridView.Rows.Count > 0 Then
                Me.FavoriteResourcesGridView.CurrentCell = FavoriteResourcesGridView.Rows(0).Cells(0)
                Me.FavoriteResourcesGridView.Select()
            End If


            Me.ResourcesView.Sort = "SumCost DESC"

            ' Setting a value the box already has raises no CheckedChanged, so MakeFilter is
            ' called explicitly to apply the default filter that hides storno rows.
            cbShowStorn.Checked = False
            MakeFilter()

            ' Records, per category, whether any row is favourite and whether any is not; rows
            ' come from the whole table, like the views the cbControl objects act on. A position
            ' row counts toward both the position box and the material box.
            For Each rr As dsARPS.ResourceRow In Me.ResourcesView.Table.Rows
                cbSelectAllControl.CountChecked(rr.isFavoriteResource)
                If rr.isPosition Then
                    cbSelectPosControl.CountChecked(rr.isFavoriteResource)
                    cbSelectMatControl.CountChecked(rr.isFavoriteResource)
                Else
                    Select Case rr.TypeName
                        Case My.Resources.ObjectDependentStrings.TP_RESGROUP_MATERIAL
                            cbSelectMatControl.CountChecked(rr.isFavoriteResource)
                        Case My.Resources.ObjectDependentStrings.TP_RESGROUP_MACHINERY
                            cbSelectMechControl.CountChecked(rr.isFavoriteResource)
                        Case My.Resources.ObjectDependentStrings.TP_RESGROUP_SALARY
                            cbSelectWorkControl.CountChecked(rr.isFavoriteResource)
                    End Select
                End If
            Next
            codeModify = True ' the boxes show the rows' stored choice and mark none of them
            cbSelectAllControl.InitState()
            cbSelectMatControl.InitState()
            cbSelectMechControl.InitState()
            cbSelectPosControl.InitState()
            cbSelectWorkControl.InitState()
            codeModify = False


            Me.cbLoadResAuto.Checked = SM.settingsStoreManager.GetBool("SmetaLoadResAuto", False)

        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Sums SumCost of favourite rows over the whole table and shows its share of allSmetaCost; for
    ''' example, favourites totalling 250 out of 1000 give pct 0.25, shown as 25.00%. With no
    ''' favourites the total is 0, and a zero estimate total gives 0% instead of dividing by zero.
    ''' </summary>
    Private Sub ComputeFavoriteResourcesCost()
        Dim obj As Object = Me.ResourcesView.Table.Compute("Sum(SumCost)", "isFavoriteResource")
        Dim total = 0.0
        If obj IsNot DBNull.Value Then total = CDbl(obj)

        Dim pct = 0.0
        If allSmetaCost <> 0 Then
            pct = total / allSmetaCost
        End If

        favPctLabel.Text = Format(pct, "Percent")
        favCostLabel.Text = Format(total, "N")
    End Sub

    ''' <summary>
    ''' Resolves a grid row index to its bound ResourceRow through the DataRowView the grid holds.
    ''' </summary>
    Private Sub CheckRowState(ByVal RowIndex As Integer)
        Dim r = DirectCast(DirectCast(Me.FavoriteResourcesGridView.Rows(RowIndex).DataBoundItem, DataRowView).Row, dsARPS.ResourceRow)
        CheckRowState(r)
    End Sub


    ''' <summary>
    ''' Runs the measure check only for favourite rows, then copies RowError into Status for
    ''' display; for a non-favourite row Status just takes its current RowError.
    ''' </summary>
    Private Sub CheckRowState(ByVal r As dsARPS.ResourceRow)
        If r.isFavoriteResource Then
            PPInterop.MeasureChecker.IsMeasureCorrect(r.MSPResType, r.MinUnits, r.MaxUnits, r.MeasureCoeff, r.NewMeasure, r.RowError)
        End If
        r.Status = r.RowError
    End Sub


    ''' <summary>
    ''' Shared by every instance of this form and by all cbControl objects: while True, the checkbox
    ''' handlers return at once, so states set by code do not rewrite rows.
    ''' </summary>
    Private Shared codeModify As Boolean = False
    Private Sub FavoriteResourcesGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FavoriteResourcesGridView.CellValueChanged
        Try
            ' Set first so the box states changed below do not fire their row updates; Exit Try
            ' jumps to the reset at the end, which also runs after an error.
            codeModify = True

            ' The grid can raise this event while binding, before the table is ready.
            If Me.ResourcesView.Table Is Nothing OrElse Not Me.ResourcesView.Table.IsInitialized Then Exit Try

            Select Case e.ColumnIndex
                Case IsFavoriteResourceDataGridViewTextBoxColumn.Index
                    Dim r = DirectCast(DirectCast(Me.FavoriteResourcesGridView.Rows(e.RowIndex).DataBoundItem, DataRowView).Row, dsARPS.ResourceRow)
                    ' Commits the new flag at once, so the row carries no pending edit.
                    r.AcceptChanges()
                    ComputeFavoriteResourcesCost()

                    CheckRowState(e.RowIndex)

                    ' After one row changes, a category may be mixed, so the whole box and the
                    ' row's category boxes turn Indeterminate; codeModify keeps their handlers
                    ' from touching rows.
                    cbSelectAll.CheckState = CheckState.Indeterminate
                    If r.isPosition Then
                        cbSelectPos.CheckState = CheckState.Indeterminate
                        cbSelectMat.CheckState = CheckState.Indeterminate
                    Else
                        Select Case r.TypeName
                            Case My.Resources.ObjectDependentStrings.TP_RESGROUP_MATERIAL
                                cbSelectMat.CheckState = CheckState.Indeterminate
                            Case My.Resources.ObjectDependentStrings.TP_RESGROUP_MACHINERY
                                cbSelectMech.CheckState = CheckState.Indeterminate
                            Case My.Resources.ObjectDependentStrings.TP_RESGROUP_SALARY
                                cbSelectWork.CheckState = CheckState.Indeterminate
                        End Select
                    End If

                ' A changed coefficient can change the outcome of the measure check, so the row is
                ' re-checked.
                Case MeasureCoeff.Index
                    CheckRowState(e.RowIndex)

            End Select
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try

        codeModify = False
    End Sub

    ''' <summary>
    ''' A checkbox cell keeps its value uncommitted until the cell is left; committing on the dirty
    ''' notification makes CellValueChanged fire right after the click.
    ''' </summary>
    Private Sub FavoriteResourcesGridView_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FavoriteResourcesGridView.CurrentCellDirtyStateChanged
        Try
            If Me.ResourcesView.Table Is Nothing OrElse Not Me.ResourcesView.Table.IsInitialized Then Exit Try

            If Me.FavoriteResourcesGridView.CurrentCell.ColumnIndex = Me.IsFavoriteResourceDataGridViewTextBoxColumn.Index _
                AndAlso Me.FavoriteResourcesGridView.IsCurrentCellDirty Then
                Me.FavoriteResourcesGridView.CommitEdit(System.Windows.Forms.DataGridViewDataErrorContexts.Commit)
            End If
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try

    End Sub

    ''' <summary>Mono's grid raises no CurrentCellDirtyStateChanged and stores a box's click only when its cell is left: the edit is ended at the click.</summary>
    Private Sub FavoriteResourcesGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FavoriteResourcesGridView.CellContentClick
        ' The Mono.Runtime type exists only under Mono, so on other runtimes this does nothing and
        ' the dirty-state handler does the commit.
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso e.ColumnIndex = Me.IsFavoriteResourceDataGridViewTextBoxColumn.Index Then Me.FavoriteResourcesGridView.EndEdit()
    End Sub

#End Region


    ''' <summary>
    ''' Joins the user filter and the storno filter. For example, filter F with storno hidden gives
    ''' (F) and Storno=0, while both off gives an empty filter that shows every row.
    ''' FilterBuilder1.Filter is re-read on each call, so toggling storno also picks up later edits
    ''' in the builder while applyUserFilter is on.
    ''' </summary>
    Private Sub MakeFilter()
        Me.ResourcesView.RowFilter = IIf(applyUserFilter, "(" & FilterBuilder1.Filter & ")", "") _
            & IIf(applyUserFilter And (Not cbShowStorn.Checked), " and ", "") _
            & IIf(cbShowStorn.Checked, "", "Storno=0")
    End Sub

    Private Sub cbShowStorn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbShowStorn.CheckedChanged
        MakeFilter()
    End Sub

    ''' <summary>
    ''' Set by Apply and cleared by Clear; the builder's contents are left as they are, and only
    ''' their use in the filter changes.
    ''' </summary>
    Private applyUserFilter As Boolean = False
    Private Sub ApplyFilterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplyFilterButton.Click
        applyUserFilter = True
        MakeFilter()
    End Sub

    Private Sub ClearFilterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearFilterButton.Click
        applyUserFilter = False
        MakeFilter()
    End Sub

#Region "cb"

    Private cbSelectAllControl As cbControl
    Private cbSelectMatControl As cbControl
    Private cbSelectPosControl As cbControl
    Private cbSelectMechControl As cbControl
    Private cbSelectWorkControl As cbControl

    Public Sub New()

        ' Этот вызов является обязательным для конструктора форм Windows.
        Me.InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова InitializeComponent().
        cbSelectMechControl = New cbControl(cbSelectMech, String.Format("TypeName='{0}'", My.Resources.ObjectDependentStrings.TP_RESGROUP_MACHINERY))
        cbSelectWorkControl = New cbControl(cbSelectWork, String.Format("TypeName='{0}'", My.Resources.ObjectDependentStrings.TP_RESGROUP_SALARY))
        cbSelectPosControl = New cbControl(cbSelectPos, "isPosition='True'")
        cbSelectMatControl = New cbControl(cbSelectMat, String.Format("TypeName='{0}'", My.Resources.ObjectDependentStrings.TP_RESGROUP_MATERIAL), {cbSelectPosControl})
        cbSelectAllControl = New cbControl(cbSelectAll, "", {cbSelectPosControl, cbSelectMatControl, cbSelectMechControl, cbSelectWorkControl})

        ' Starts mixed, so the first click is turned into a definite state by
        ' cbCheckSelected_CheckStateChanged.
        Me.cbCheckSelected.CheckState = CheckState.Indeterminate
    End Sub


    Private Sub cbSelectAll_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSelectAll.CheckStateChanged
        cbSelectAllControl.cbCheckStateChanged()
    End Sub

    Private Sub cbSelectPos_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSelectPos.CheckStateChanged
        cbSelectPosControl.cbCheckStateChanged()
    End Sub

    Private Sub cbSelectMat_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSelectMat.CheckStateChanged
        cbSelectMatControl.cbCheckStateChanged()
    End Sub

    Private Sub cbSelectMech_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSelectMech.CheckStateChanged
        cbSelectMechControl.cbCheckStateChanged()
    End Sub

    Private Sub cbSelectWork_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSelectWork.CheckStateChanged
        cbSelectWorkControl.cbCheckStateChanged()
    End Sub

    ''' <summary>
    ''' Drives one tri-state box: it keeps the last definite state in checked and turns a user's
    ''' step into Indeterminate into a toggle. A definite state is applied to every row matching its
    ''' filter, copied to its slaves, and marks its masters as mixed.
    ''' </summary>
    Public Class cbControl
        Public Sub New(ByVal cb As CheckBox, ByVal filter As String, Optional slaves As cbControl() = Nothing)
            Me.cb = cb
            checked = cb.Checked
            Me.filter = filter
            ' FindForm finds the form because the constructor runs after InitializeComponent has
            ' placed the box on it.
            form = cb.FindForm

            If slaves IsNot Nothing Then
                For Each s In slaves
                    Add(s)
                Next
            End If
        End Sub

        Public Sub Add(ByVal cbSlave As cbControl)
            Me.slaves.Add(cbSlave)
            ' Links are kept on both sides, so a change can go down to slaves and up to masters.
            cbSlave.masters.Add(Me)
        End Sub

        Public Sub cbCheckStateChanged()
            If codeModify Then Exit Sub
            ' A click can cycle a tri-state box into Indeterminate; the box is then set to the
            ' opposite of its last definite state, which raises this handler again and lets the
            ' Else branch apply that state.
            If cb.CheckState = CheckState.Indeterminate Then
                cb.CheckState = If(checked, CheckState.Unchecked, CheckState.Checked) ' Mono raises no CheckStateChanged when Checked is set
            Else
                checked = cb.Checked
                cbCheckedChanged()
            End If
        End Sub

        ''' <summary>
        ''' Works under codeModify, so the slave and master boxes changed here return from their own
        ''' handlers; rows change only through this wrapper's own view.
        ''' </summary>
        Public Sub cbCheckedChanged()
            If codeModify Then Exit Sub
            Try
                codeModify = True

                For Each s In slaves
                    s.cb.Checked = cb.Checked
                    s.checked = cb.Checked ' its next click toggles from what it shows
                Next

                For Each s In masters
                    ' A master now covers a mix of its slaves, so it is shown as Indeterminate.
                    s.cb.CheckState = CheckState.Indeterminate
                Next

                ' The view carries only the category filter, so rows hidden in the grid by the
                ' user or storno filter change too.
                For i As Integer = 0 To ResourceView.Count - 1
                    Dim r = DirectCast(ResourceView.Item(i).Row, dsARPS.ResourceRow)

                    r.isFavoriteResource = cb.Checked
                    r.AcceptChanges()
                    form.CheckRowState(r)
                Next

                form.ComputeFavoriteResourcesCost()

            Catch ex As Exception
                Misc.ShowExtError("", ex.ToString)
            End Try
            ' Reset after the Try, so an error also releases the flag.
            codeModify = False
        End Sub

        ''' <summary>
        ''' Reads the marks set by CountChecked: -1 means only non-favourite rows and 1 only
        ''' favourite rows. 0 means a mix (1 + -1) or no rows at all, and both show Indeterminate.
        ''' </summary>
        Public Sub InitState()
            Select Case iChecked + iUnchecked
                Case -1
                    cb.CheckState = CheckState.Unchecked
                Case 0
                    cb.CheckState = CheckState.Indeterminate
                Case 1
                    cb.CheckState = CheckState.Checked
                Case Else
                    Exit Sub
            End Select
            checked = (cb.CheckState = CheckState.Checked) ' its next click toggles from what it shows
        End Sub

        Public Sub CountChecked(ByVal rowChecked As Boolean)
            ' Marks rather than counts: iChecked becomes 1 once any favourite row is seen and
            ' iUnchecked -1 once any other row is seen, so their sum tells InitState the mix.
            If rowChecked Then iChecked = 1 Else iUnchecked = -1
        End Sub

        Private ReadOnly Property ResourceTable() As dsARPS.ResourceDataTable
            Get
                Return DirectCast(form.ResourcesView.Table, dsARPS.ResourceDataTable)
            End Get
        End Property

        Private _view As DataView = Nothing
        ''' <summary>
        ''' Built on first use, once the form's table is bound, then reused with the filter fixed at
        ''' construction.
        ''' </summary>
        Private ReadOnly Property ResourceView() As DataView
            Get
                If _view Is Nothing Then
                    _view = New DataView(Me.ResourceTable)
                    _view.RowFilter = filter
                End If
                Return _view
            End Get
        End Property


        Private iChecked As Integer = 0
        Private iUnchecked As Integer = 0
        Private cb As CheckBox
        Private checked As Boolean = False
        Private filter As String
        Private form As LoadFavoriteResources
        Public masters As New List(Of cbControl)
        Public slaves As New List(Of cbControl)
    End Class

#End Region

    ''' <summary>
    ''' Total SumCost of the whole table, set on load and used as the divisor of the favourite
    ''' share.
    ''' </summary>
    Private allSmetaCost As Double = 0
    ''' <summary>
    ''' Last definite state of cbCheckSelected, used like cbControl.checked to turn an Indeterminate
    ''' step into a toggle.
    ''' </summary>
    Private cbCheckSelectedChecked As Boolean = False

    ''' <summary>
    ''' Each new selection resets the box to Indeterminate under codeModify, so no rows change; its
    ''' next click sets the selected rows to the opposite of its last definite state.
    ''' </summary>
    Private Sub FavoriteResourcesGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FavoriteResourcesGridView.SelectionChanged
        codeModify = True

        Try
            Me.cbCheckSelected.CheckState = CheckState.Indeterminate
        Catch ex As Exception
        End Try

        codeModify = False
    End Sub

    Private Sub cbCheckSelected_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbCheckSelected.CheckStateChanged
        If codeModify Then Exit Sub
        If cbCheckSelected.CheckState = CheckState.Indeterminate Then
            cbCheckSelected.CheckState = If(cbCheckSelectedChecked, CheckState.Unchecked, CheckState.Checked)
        Else
            cbCheckSelectedChecked = cbCheckSelected.Checked
            cbCheckSelected_CheckedChanged()
        End If
    End Sub

    ''' <summary>
    ''' Sets the flag on every selected grid row and re-runs its measure check, then recomputes the
    ''' favourite total once at the end.
    ''' </summary>
    Private Sub cbCheckSelected_CheckedChanged()
        For Each row As DataGridViewRow In Me.FavoriteResourcesGridView.SelectedRows
            Dim r = DirectCast(DirectCast(row.DataBoundItem, DataRowView).Row, dsARPS.ResourceRow)

            r.isFavoriteResource = Me.cbCheckSelected.Checked
            r.AcceptChanges()
            CheckRowState(r)
        Next

        ComputeFavoriteResourcesCost()
    End Sub

    ''' <summary>
    ''' Keeps the cell at column index 8 in edit when its text does not parse as a Double under the
    ''' current culture; e.Cancel holds the edit open until a number is entered.
    ''' </summary>
    Private Sub FavoriteResourcesGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles FavoriteResourcesGridView.CellValidating
        Dim d As Double

        Select Case e.ColumnIndex
            Case 8
                If Not Double.TryParse(e.FormattedValue.ToString, d) Then
                    e.Cancel = True
                    MsgBox(My.Resources.messages.SMETA_LoadFavRes_WrongDataEntered)
                End If
        End Select

    End Sub
End Class
End Namespace
