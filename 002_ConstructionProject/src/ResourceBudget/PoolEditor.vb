' Provides a window for editing a NormPool's complex resources and teams, each shown in its own
' grid. The constructor keeps the pool, fills both grids and loads the kind filter. It then
' restores the window geometry from SM.RBM and sets initialized, after which the Resize and Move
' handlers write the geometry back. The create, copy, delete and edit handlers change the pool and
' then refresh the grid. Grid rows are matched to pool objects by name, so new names are made
' unique across both resources and teams.
Namespace ResourceBudget
Public Class PoolEditor
    ''' <summary>
    ''' Sentinel filter item meaning "no kind filter". It is also assumed when nothing is selected,
    ''' and resource creation refuses it.
    ''' </summary>
    Const allResources As String = "[все ресурсы]"
    Const msgConfirmation As String = "Вы уверены?"
    Private normStore As NormPool
    Sub New(ByRef pool As NormPool)
        InitializeComponent()
        normStore = pool
        ' The combo is still empty here, so fillResGrid falls back to the sentinel and lists every
        ' resource.
        fillResGrid()
        fillTeamGrid()

        resKindCombo.Items.Add(allResources)
        resKindCombo.Items.Add("0.ОБЪЕМЫ")
        resKindCombo.Items.Add("1.СТАТЬИ")
        resKindCombo.Items.Add("2.МАТ")
        resKindCombo.Items.Add("2.КОМПЛ")
        resKindCombo.Items.Add("2.ПОЛУФ")
        resKindCombo.Items.Add("3.ТРУД")
        resKindCombo.Items.Add("3.ПОМОЩН")
        resKindCombo.Items.Add("3.ВОДИТ")
        resKindCombo.Items.Add("4.МАШ")
        resKindCombo.Items.Add("6.ЦЕНТРЫ")
        resKindCombo.Items.Add("6.ЦТРУД")
        resKindCombo.Items.Add("6.ЦМАТ")
        resKindCombo.Items.Add("7.ЛИМИТЫ")
        resKindCombo.Items.Add("7.ЛИМПОСТ")


        ' Setting the geometry raises Resize and Move. Because initialized is still False, those
        ' handlers do not write half-restored values back into SM.RBM.
        Me.Width = SM.RBM.poolEditorWidth
        Me.Height = SM.RBM.poolEditorHeight
        Me.Left = SM.RBM.poolEditorLeft
        Me.Top = SM.RBM.poolEditorTop


        ' From here on, every resize or move of the window is saved.
        initialized = True
    End Sub
    Private Sub fillResGrid()
        resourcesGridView.Rows.Clear()
        Dim filter As String
        If resKindCombo.SelectedItem Is Nothing Then
            filter = allResources
        Else
            filter = resKindCombo.SelectedItem.ToString
        End If

        For Each cmpRes In normStore.Resources
            Dim res = cmpRes.Resource
            ' A row passes when its kind equals the filter (or the filter is the sentinel) and its
            ' name contains the search text, ignoring case. For example, the text "ab" matches
            ' "Slab", and empty text matches every name.
            If (filter = res.Kind Or filter = allResources) And res.Name.ToLower.Contains(resNameText.Text.ToLower) Then
                ' The array order must follow the grid's column order: code, name, kind, material
                ' label, rate, virtual.
                resourcesGridView.Rows.Add({res.Code, res.Name, res.Kind, res.MaterialLabel, res.StandardRate, res.Virtual})
            End If
        Next
    End Sub
    Private Sub fillTeamGrid()
        teamsGridView.Rows.Clear()
        For Each team In normStore.Teams
            Dim res = team.Resource
            teamsGridView.Rows.Add({res.Code, res.Name, res.StandardRate})
        Next
    End Sub
    Private Function getSelectedCR() As ComplexResource

        If resourcesGridView.SelectedRows.Count > 0 Then
            ' The name in the first selected row is the key back into the pool, so this lookup
            ' depends on names being unique.
            getSelectedCR = normStore.GetCRByName(resourcesGridView.SelectedRows(0).Cells("resNameCol").Value.ToString)
        Else
            getSelectedCR = Nothing
        End If
    End Function
    Private Function getSelectedTeam() As ResourceTeam

        If teamsGridView.SelectedRows.Count > 0 Then
            getSelectedTeam = normStore.GetTeamByName(teamsGridView.SelectedRows(0).Cells("teamNameCol").Value.ToString)
        Else
            getSelectedTeam = Nothing
        End If
    End Function


    Private Sub resKindCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles resKindCombo.SelectedIndexChanged
        fillResGrid()
    End Sub

    ''' <summary>
    ''' Names from resources and teams go into one list, so a new resource cannot reuse a team's
    ''' name and a new team cannot reuse a resource's name. NormPool.MakeNameUnique then produces
    ''' the final name.
    ''' </summary>
    Private Function makeNameUnique(name As String) As String
        Dim existingNames As New List(Of String)
        For Each cmpRes In normStore.Resources
            If Not existingNames.Contains(cmpRes.Name) Then existingNames.Add(cmpRes.Name)
        Next
        For Each team In normStore.Teams
            If Not existingNames.Contains(team.Name) Then existingNames.Add(team.Name)
        Next
        makeNameUnique = NormPool.MakeNameUnique(existingNames, name)
    End Function
    Private Sub createResButton_Click(sender As Object, e As EventArgs) Handles createResButton.Click
        ' A resource can be created only when a concrete kind is selected. An empty selection or
        ' the sentinel makes the button do nothing.
        If resKindCombo.SelectedItem Is Nothing Then Exit Sub
        Dim kind As String = resKindCombo.SelectedItem.ToString
        If kind = allResources Then Exit Sub
        Dim res As New ResProperties(kind, Nothing)
        ' The name is made unique before the code is generated, because GenerateCode takes the
        ' final name along with all existing codes.
        res.Name = makeNameUnique(res.Name)
        res.Code = NormPool.GenerateCode(normStore.GetCodes, res.Name)
        Dim CRest As New ComplexResource(normStore, res)
        normStore.AddCR(CRest)
        fillResGrid()
    End Sub
    Private Sub editSelectedRes()
        If resourcesGridView.SelectedRows.Count = 0 Then Exit Sub
        Dim row As DataGridViewRow = resourcesGridView.SelectedRows(0)
        Dim selName As String = row.Cells("resNameCol").Value.ToString
        Dim selectedCR = normStore.GetCRByName(selName)
        ' Cost centers open a different dialog than other resources. Neither dialog's result
        ' changes what happens next.
        If selectedCR.Resource.Category = ResProperties.Categories.Center Then
            Using dlg As New EditCostCenter(selectedCR, normStore.GetResources, normStore)
                If dlg.ShowDialog = DialogResult.OK Then
                End If
            End Using
        Else
            Using dlg As New EditComplexRes(selectedCR, normStore.GetResources, normStore)
                dlg.ShowDialog()
            End Using
        End If
        ' The row is rewritten from selectedCR instead of refilling the grid. The name cell is set
        ' before the value cells so that each CellValueChanged these assignments raise finds the
        ' resource under its current name.
        row.Cells("resRoleCol").Value = selectedCR.Code
        row.Cells("resNameCol").Value = selectedCR.Name
        row.Cells("resMaterialLabelCol").Value = selectedCR.Resource.MaterialLabel
        row.Cells("resStandardRateCol").Value = selectedCR.Resource.StandardRate
        row.Cells("resVirtualCol").Value = selectedCR.Resource.Virtual


    End Sub
    Private Sub editResButton_Click(sender As Object, e As EventArgs) Handles editResButton.Click
        editSelectedRes()
    End Sub

    Private Sub selectRoleButton_Click(sender As Object, e As EventArgs) Handles selectRoleButton.Click
        Dim cRes = getSelectedCR()
        If cRes IsNot Nothing Then
            Dim res = cRes.Resource
            Using roleSelectForm As New SelectRole
                roleSelectForm.Text &= " """ & res.Name & """"
                Dim rolesList As New List(Of ResProperties)
                ' The candidate roles are the other resources of the same category, with the
                ' edited resource excluded by name.
                For Each otherRes In normStore.GetResources()
                    If otherRes.Name <> res.Name And otherRes.Category = res.Category Then rolesList.Add(otherRes)
                Next
                roleSelectForm.CodedResList.LoadResources(rolesList)
                If roleSelectForm.ShowDialog = DialogResult.OK Then
                    Dim role As ResProperties = roleSelectForm.CodedResList.SelectedItems(0).Value
                    ' The chosen role's code is handed to SetCode, and the grid is refilled to
                    ' show the change.
                    cRes.SetCode(role.Code)
                    fillResGrid()
                End If
            End Using
        End If
    End Sub

    Private Sub replaceNormButton_Click(sender As Object, e As EventArgs) Handles replaceNormButton.Click
        Using form As New ReplaceNorm(normStore)
            If form.ShowDialog = DialogResult.OK Then
                Dim res As String
                ' ReplaceNorm returns text listing the affected norms. An empty result means
                ' nothing was replaced, so no message is shown.
                res = normStore.ReplaceNorm(form.SearchCode, form.ReplaceCode)
                If res <> "" Then
                    MsgBox("Код " & form.SearchCode & " заменен на " & form.ReplaceCode & " в следующих нормативах:" & res)
                End If
            End If
        End Using
    End Sub

    Private Sub createTeamButton_Click(sender As Object, e As EventArgs) Handles createTeamButton.Click
        ' Teams always use this fixed kind and follow the same steps as resources: unique name
        ' first, then code from that name.
        Dim team As New ResProperties("5.КОМАНДЫ", Nothing)
        team.Name = makeNameUnique(team.Name)
        team.Code = NormPool.GenerateCode(normStore.GetCodes, team.Name)
        Dim CRest As New ResourceTeam(normStore, team)
        normStore.AddTeam(CRest)
        fillTeamGrid()
    End Sub
    Private Sub editSelectedTeam()
        Dim teamCRes = getSelectedTeam()
        If teamCRes IsNot Nothing Then
            Using dlg As New EditTeam(teamCRes, normStore.GetResources(), normStore)
                dlg.ShowDialog()
            End Using
            ' The whole team grid is refilled after the dialog closes, whatever the dialog's
            ' result.
            fillTeamGrid()
        End If
    End Sub
    Private Sub editTeamButton_Click(sender As Object, e As EventArgs) Handles editTeamButton.Click
        editSelectedTeam()
    End Sub


    Private Sub copyResButton_Click(sender As Object, e As EventArgs) Handles copyResButton.Click
        Dim cRes = getSelectedCR()
        If cRes IsNot Nothing Then
            ' The copy starts from the clone returned by Clone and gets its own unique name and
            ' newly generated code.
            Dim res = cRes.Resource.Clone
            res.Name = makeNameUnique(res.Name)
            res.Code = NormPool.GenerateCode(normStore.GetCodes, res.Name)
            Dim newCRes As New ComplexResource(normStore, res)
            ' The norm items are added one at a time into the new resource's Norms collection.
            For Each norm In cRes.Norms
                newCRes.Norms.Add(norm)
            Next
            normStore.AddCR(newCRes)
            fillResGrid()
        End If
    End Sub
    Private Sub deleteResButton_Click(sender As Object, e As EventArgs) Handles deleteResButton.Click
        Dim cRes = getSelectedCR()
        If cRes IsNot Nothing Then
            ' The pool is changed only after a Yes answer to the confirmation prompt.
            If MsgBox(msgConfirmation, vbYesNo) = vbYes Then
                normStore.RemoveCR(cRes)
                fillResGrid()
            End If
        End If
    End Sub
    Private Sub deleteTeamButton_Click(sender As Object, e As EventArgs) Handles deleteTeamButton.Click
        Dim cTeam = getSelectedTeam()
        If cTeam IsNot Nothing Then
            If MsgBox(msgConfirmation, vbYesNo) = vbYes Then
                normStore.RemoveTeam(cTeam)
                fillTeamGrid()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Stays False until the constructor finishes restoring the geometry, and so blocks saving
    ''' during that restore.
    ''' </summary>
    Private initialized As Boolean = False
    Private Sub PoolEditor_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        If initialized Then
            SM.RBM.poolEditorWidth = Me.Width
            SM.RBM.poolEditorHeight = Me.Height
        End If
    End Sub

    ''' <summary>
    ''' Saves only the position. Size is handled by the Resize handler.
    ''' </summary>
    Private Sub PoolEditor_Move(sender As Object, e As EventArgs) Handles Me.Move
        If initialized Then
            SM.RBM.poolEditorTop = Me.Top
            SM.RBM.poolEditorLeft = Me.Left
        End If
    End Sub

    Private Sub resourcesGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles resourcesGridView.CellDoubleClick
        editSelectedRes()
    End Sub

    Private Sub teamsGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles teamsGridView.CellDoubleClick
        editSelectedTeam()
    End Sub

    Private Sub resourcesGridView_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles resourcesGridView.CellValidating
        Dim columnName = resourcesGridView.Columns(e.ColumnIndex).Name
        If columnName = "resStandardRateCol" Then
            Dim value As Double = 0
            ' Cancelling keeps the user in the cell until the text parses as a Double under the
            ' current culture. The parsed value itself is discarded.
            If Not Double.TryParse(e.FormattedValue, value) Then e.Cancel = True
        End If
    End Sub

    Private Sub resourcesGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles resourcesGridView.CellValueChanged
        ' A negative row index refers to the header row, which has no resource behind it.
        If e.RowIndex < 0 Then Exit Sub

        Dim currentRow = resourcesGridView.CurrentRow
        ' The resource is found through the current row's name cell rather than e.RowIndex. The
        ' current row is the row the user is editing.
        Dim resName As String = currentRow.Cells(resourcesGridView.Columns("resNameCol").Index).Value

        Dim columnName = resourcesGridView.Columns(e.ColumnIndex).Name
        Dim cRes = normStore.GetCRByName(resName)

        ' Rows whose name matches no complex resource are ignored.
        If cRes Is Nothing Then Exit Sub
        Dim value = currentRow.Cells(e.ColumnIndex).Value
        ' Only these three columns are written back into the resource. Edits to any other column
        ' stay in the grid only. The cell object is converted to each property's type on
        ' assignment.
        Select Case columnName
            Case "resMaterialLabelCol"
                cRes.Resource.MaterialLabel = value
            Case "resStandardRateCol"
                cRes.Resource.StandardRate = value
            Case "resVirtualCol"
                cRes.Resource.Virtual = value
        End Select

    End Sub

    ''' <summary>
    ''' The grid is refiltered on every keystroke, using both the search text and the kind
    ''' selection.
    ''' </summary>
    Private Sub resNameText_TextChanged(sender As Object, e As EventArgs) Handles resNameText.TextChanged
        fillResGrid()
    End Sub
End Class
End Namespace
