' Shows a dialog for editing one local estimate record, chosen by an integer id. The constructor
' validates the record in the database, loads its properties object and places two report controls
' in tab pages. Load copies those properties into the controls and binds the update-status combo
' box. The button handlers edit the properties object directly, and OK saves it. The codeModify
' flag stays True until Load ends and is raised again during a status revert, so combo changes
' made by code are not treated as user edits.
Imports UltraXLS

Public Class LocalSmetaCard
    ''' <summary>
    ''' Starts True so that SelectedIndexChanged events raised while Load binds the combo box are
    ''' ignored. Load sets it to False at the end even if loading failed.
    ''' </summary>
    Private codeModify As Boolean = True
    Private Id As Integer
    Private sprops As LocalSmetaProps
    Private SSSmeta As Smeta.SmetaProps
    Private spAdapter As New dsSmetaSSTableAdapters.SPAdapter
    ''' <summary>
    ''' Only these two statuses may be chosen by hand. Any other value picked from the list is
    ''' rejected and reverted.
    ''' </summary>
    Private userAllowedUpdateStatuses() As UpdateStatuses = {UpdateStatuses.Changed, UpdateStatuses.ChangedInKROSS}
    Public Sub New(Id As Integer)
        InitializeComponent()
        Try
            Me.Id = Id
            tbId.Text = Id.ToString
            spAdapter.Connection = CommonMisc.db
            ' If validation or loading throws, the error is shown and the remaining steps are
            ' skipped, including adding the report tabs.
            spAdapter.LocalSmeta_Validate(Id)
            sprops = New LocalSmetaProps(Id)

            Dim ccReport As New ControlConditionReport(Id)
            tpControlCondition.Controls.Add(ccReport)
            ccReport.Dock = DockStyle.Fill

            Dim incorStornReport As New IncorrectStornRep(Id)
            tpIncorrectStorn.Controls.Add(incorStornReport)
            incorStornReport.Dock = DockStyle.Fill
        Catch ex As Exception
            ShowExtError(ex.Message, ex.ToString)
        End Try
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Try
            sprops.Save()
            DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            ShowExtError(ex.Message, ex.ToString)
        End Try
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnProjectSelect_Click(sender As Object, e As EventArgs) Handles btnProjectSelect.Click
        ' One button both picks and clears. With an empty code it opens the project picker
        ' preselected on the current code; otherwise it clears the code. tbProjCode_TextChanged
        ' then relabels the button "..." or "x".
        If String.IsNullOrEmpty(tbProjCode.Text) Then
            Dim f As New ProjectRef
            f.SelectedCode = sprops.ProjectCode
            If f.ShowDialog() = DialogResult.OK Then
                sprops.ProjectCode = f.SelectedCode
                tbProjCode.Text = sprops.ProjectCode
            End If
        Else
            sprops.ProjectCode = String.Empty
            tbProjCode.Text = sprops.ProjectCode
        End If
    End Sub

    Private Sub btnAlgSelect_Click(sender As Object, e As EventArgs) Handles btnAlgSelect.Click
        Dim f As New ConsolidationAlgorithmsRef
        f.SelectedCode = CStr(sprops.AlgId)
        If f.ShowDialog() = DialogResult.OK Then
            ' The shown name is read back from sprops.AlgName after the id is set, not taken from
            ' the picker.
            sprops.AlgId = CInt(f.SelectedCode)
            tbAlg.Text = sprops.AlgName
        End If
    End Sub

    Private Sub LocalSmetaCard_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            tbNo.Text = sprops.No
            tbName.Text = sprops.Name
            tbArchNum.Text = sprops.ArchNum
            tbProjCode.Text = sprops.ProjectCode
            tbAlg.Text = sprops.AlgName
            lErrorText.Text = sprops.ErrorText
            SSSmeta = sprops.SSSmeta
            ' The text stays empty when the linked estimate has no archive number, so the button
            ' shows "..." for picking.
            tbSSSmeta.Text = CStr(IIf(String.IsNullOrEmpty(SSSmeta.ArchNum), String.Empty, String.Format("{0} (Последнее обновление: {1})", SSSmeta.ArchNum, SSSmeta.Version)))

            Dim updateStatusAdapter As New dsSmetaSSTableAdapters.UpdateStatus_SelectUserAllowedTableAdapter
            updateStatusAdapter.Connection = CommonMisc.db
            cbUpdateStatus.ValueMember = "Id"
            cbUpdateStatus.DisplayMember = "Label"
            cbUpdateStatus.DataSource = updateStatusAdapter.GetData
            ' Setting the stored status here raises SelectedIndexChanged, which the still-True
            ' codeModify suppresses.
            cbUpdateStatus.SelectedValue = sprops.UpdateStatus
        Catch ex As Exception
            ShowExtError(ex.Message, ex.ToString)
        End Try
        codeModify = False
    End Sub

    Private Sub tbProjCode_TextChanged(sender As Object, e As EventArgs) Handles tbProjCode.TextChanged
        btnProjectSelect.Text = CStr(IIf(String.IsNullOrEmpty(tbProjCode.Text), "...", "x"))
    End Sub

    Private Sub bSelectSmetaSS_Click(sender As Object, e As EventArgs) Handles bSelectSmetaSS.Click
        ' Uses the same pick-or-clear toggle as the project button. Clearing sets SSSmetaId to 0
        ' and drops the cached properties.
        If String.IsNullOrEmpty(tbSSSmeta.Text) Then
            Dim f As New SmetaListForm
            If f.ShowDialog = DialogResult.OK Then
                SSSmeta = New Smeta.SmetaProps(f.SelectedSmetaId)
                sprops.SSSmetaId = f.SelectedSmetaId
                tbSSSmeta.Text = String.Format("{0} (Последнее обновление: {1})", SSSmeta.ArchNum, SSSmeta.Version)
            End If
        Else
            tbSSSmeta.Text = String.Empty
            SSSmeta = Nothing
            sprops.SSSmetaId = 0
        End If
    End Sub

    Private Sub cbUpdateStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbUpdateStatus.SelectedIndexChanged
        If codeModify Then
            Exit Sub
        End If

        ' A record in the NotLoaded state can't be changed, whatever value is picked.
        If sprops.UpdateStatus = UpdateStatuses.NotLoaded Then
            MsgBox("Данное состояние не может быть изменено")
            cbUpdateStatus_Revert()
            Exit Sub
        End If

        If userAllowedUpdateStatuses.Contains(CType(cbUpdateStatus.SelectedValue, UpdateStatuses)) Then
            sprops.UpdateStatus = CType(cbUpdateStatus.SelectedValue, UpdateStatuses)
        Else
            MsgBox("Данное значение устанавливается толко автоматически и не может быть установлено вручную")
            cbUpdateStatus_Revert()
        End If
    End Sub

    ''' <summary>
    ''' Puts back the stored status without re-entering the change handler, by raising codeModify
    ''' around the assignment.
    ''' </summary>
    Private Sub cbUpdateStatus_Revert()
        codeModify = True
        cbUpdateStatus.SelectedValue = sprops.UpdateStatus
        codeModify = False
    End Sub

    Private Sub tbSSSmeta_TextChanged(sender As Object, e As EventArgs) Handles tbSSSmeta.TextChanged
        bSelectSmetaSS.Text = CStr(IIf(String.IsNullOrEmpty(tbSSSmeta.Text), "...", "x"))
    End Sub
End Class
