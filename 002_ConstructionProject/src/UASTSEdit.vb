''' <summary>
''' Edits per-document estimate settings: the estimate type, coefficients, limit costs and position
''' rows. On load, the document is copied into arpsDS through a saver, and previously stored
''' settings are read into xmlDS through the loader. The grids are bound to xmlDS tables, and the
''' add-all buttons merge the matching arpsDS tables into them. On OK, the selected type is written
''' into the Settings row, evSave is raised and xmlDS is stored back through the loader. A shared
''' flag reports whether an instance is currently open.
''' </summary>
Friend Class UASTSEdit
    Public Event evSave()
    Private UASTSdoc As Smeta.ARPSDoc
    Private smetaLoader As Smeta.UASTS
    Private arpsDS As New dsARPS
    Private xmlDS As New dsARPS
    ''' <summary>
    ''' Shared by all instances: set in Load and cleared in FormClosed, so other code can tell
    ''' through DialogOpened that the dialog is on screen.
    ''' </summary>
    Private Shared _dialogOpened As Boolean = False
    Public Shared ReadOnly Property DialogOpened As Boolean
        Get
            Return _dialogOpened
        End Get
    End Property

    Public Sub New(UASTSdoc As Smeta.ARPSDoc, smetaLoader As Smeta.UASTS)
        Me.UASTSdoc = UASTSdoc
        Me.smetaLoader = smetaLoader
        ' Этот вызов является обязательным для конструктора.
        InitializeComponent()
    End Sub

    Private Sub UASTSEdit_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        _dialogOpened = False
    End Sub

    Private Sub UASTSEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _dialogOpened = True
        Try
            cbSmetaType.DataSource = Smeta.ArpsCBList.SmetaType.GetList()
            cbSmetaType.ValueMember = "Id"
            cbSmetaType.DisplayMember = "Name"
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try
        TabControl1.TabPages.Remove(TabPage1)
        TabControl1.TabPages.Remove(TabPage2)
        TabControl1.TabPages.Remove(TabPage3)
        Try
            Dim dsSaver As New Smeta.ARPStoDataSetSaver(UASTSdoc, arpsDS)
            dsSaver.Save()
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try

        Try
            ' With no loader, the grids stay unbound and only the type list is filled.
            If smetaLoader Is Nothing Then
                Exit Sub
            End If
            smetaLoader.ReadDataSet(xmlDS, UASTSdoc.UASTS_DOCUMS_ID)
            ctrlCoeff.dgv_Coeff.DataSource = xmlDS.Coeff
            ctrlLimitCost.dgv_LimitCost.DataSource = xmlDS.LimitCost
            If xmlDS.Settings.Rows.Count > 0 Then
                Dim settingsRow As dsARPS.SettingsRow = xmlDS.Settings.Rows(0)
                cbSmetaType.SelectedValue = settingsRow.SmetaType
            End If
            ' When nothing was stored yet, the grid is seeded with the document's positions;
            ' stored positions, if any, are kept unchanged.
            If xmlDS.Position.Rows.Count = 0 Then
                xmlDS.Position.Merge(arpsDS.Position)
            End If
            dgv_WorkVolMeasureCoeff.DataSource = xmlDS.Position
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try
    End Sub

    Private Sub SaveSettings()
        Dim settingsRow As dsARPS.SettingsRow
        ' Only the first Settings row is used, and one is created just when the table is empty, so
        ' repeated saves do not add rows.
        If xmlDS.Settings.Rows.Count > 0 Then
            settingsRow = xmlDS.Settings.Rows(0)
        Else
            settingsRow = xmlDS.Settings.NewSettingsRow
            xmlDS.Settings.Rows.Add(settingsRow)
        End If
        settingsRow.SmetaType = cbSmetaType.SelectedValue
    End Sub

    Private Sub Save()
        Try
            SaveSettings()
            RaiseEvent evSave()
            ' Commits a cell still being edited in the grid so its value reaches xmlDS before it
            ' is stored.
            dgv_WorkVolMeasureCoeff.EndEdit()
            If Not smetaLoader Is Nothing Then
                smetaLoader.SaveDataSet(xmlDS, UASTSdoc.UASTS_DOCUMS_ID)
            End If
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try
    End Sub

    Private Sub OkButton_Click(sender As Object, e As EventArgs) Handles OkButton.Click
        ' Confirmation is asked only when coefficients or limit costs exist; answering No skips
        ' saving, but the dialog still closes with OK.
        If xmlDS.LimitCost.Rows.Count > 0 Or xmlDS.Coeff.Rows.Count > 0 Then
            If MsgBox("При сохранении коэффициентов все коэффициенты из сметы на уровне документа при загрузке будут заменяться на введенные коэффициенты. Если в файле сметы состав коэффициентов изменится, их надо будет вносить вручную в данные настройки." + vbNewLine + "Продолжить?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Save()
            End If
        Else
            Save()
        End If

        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub AddAllCoeffButton_Click(sender As Object, e As EventArgs) Handles AddAllCoeffButton.Click
        ' Copies the document's coefficients into the stored set, where they can then be edited in
        ' the grid.
        xmlDS.Coeff.Merge(arpsDS.Coeff)
    End Sub

    Private Sub addAllLimitCostsButton_Click(sender As Object, e As EventArgs) Handles addAllLimitCostsButton.Click
        xmlDS.LimitCost.Merge(arpsDS.LimitCost)
    End Sub
End Class
