''' <summary>
''' A dialog for per-document coefficient and limit-cost settings and coefficient templates for an
''' estimate loaded through Smeta.ARPSScheme.Loader. On load, the estimate is read into arpsDS for
''' read-only reference grids. The saved settings are read into xmlDS for the editable grids, and
''' template coefficients into templateDS. The add-all buttons copy reference rows into xmlDS. OK
''' writes xmlDS back through the same loader. The template toolbar selects, creates, saves, exports
''' or imports template files. Every loader call is skipped when smetaLoader is Nothing, which
''' happens if the format check fails or Create throws.
''' </summary>
Public Class ARPSEdit
    Event evSave()
    ''' <summary>
    ''' Shared across all instances, so DialogOpened reports whether any instance has passed the
    ''' format check in Load and has not yet been closed.
    ''' </summary>
    Private Shared _dialogOpened As Boolean = False
    Public Shared ReadOnly Property DialogOpened() As Boolean
        Get
            Return _dialogOpened
        End Get
    End Property
    Private Sub ARPSEdit_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        _dialogOpened = False
    End Sub
    ''' <summary>
    ''' Holds the coefficients, limit costs and positions taken from the estimate document itself.
    ''' It is shown read-only and used as the source for the add-all buttons and for the initial
    ''' positions.
    ''' </summary>
    Dim arpsDS As New dsARPS
    ''' <summary>
    ''' Holds the settings read from and written back through the loader. It is what the editable
    ''' grids bind to and what Save persists.
    ''' </summary>
    Dim xmlDS As New dsARPS
    ''' <summary>
    ''' Holds the coefficients of the current template file.
    ''' </summary>
    Dim templateDS As New dsARPS
    ''' <summary>
    ''' Stays Nothing if the format check fails or Loader.Create throws. Every later loader call
    ''' checks for that.
    ''' </summary>
    Dim smetaLoader As Smeta.ARPSScheme.Loader = Nothing
    Private Sub ARPSEdit_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' When the format is not OK, nothing is bound and the flag stays False, so the form opens
        ' empty.
        If Smeta.ARPSScheme.Loader.IsFormatOK Then
            _dialogOpened = True
            Try
                cbSmetaType.DataSource = Smeta.ArpsCBList.SmetaType.GetList()
                cbSmetaType.ValueMember = "Id"
                cbSmetaType.DisplayMember = "Name"
            Catch ex As Exception
                Misc.ShowExtError(ex.Message, ex.ToString())
            End Try

            ' For this load source, the first two tab pages are removed from the dialog.
            If SM.Smeta.LoadSource = SmetaSettings.LoadSources.DBARPS110Plus Then
                TabControl1.TabPages.Remove(TabPage1)
                TabControl1.TabPages.Remove(TabPage2)
            End If

            Try
                Dim sls As New Smeta.ARPSDoc.SmetaLoadSettings
                sls.ReversalPositionsBehavior = Smeta.ARPSDoc.SmetaLoadSettings.eReversalPositionsBehavior.AsIs
                sls.AddFromXml = False
                Dim arpsDoc As Smeta.ARPSDoc = New Smeta.ARPSDoc(sls)
                smetaLoader = Smeta.ARPSScheme.Loader.Create(arpsDoc, Nothing)
                ' If Load returns False, arpsDS stays empty, but the reference grids below are
                ' still bound to its empty tables.
                If smetaLoader.Load Then
                    Dim arpsToDataSet As Smeta.ARPStoDataSetSaver = New Smeta.ARPStoDataSetSaver(arpsDoc, arpsDS)
                    arpsToDataSet.Save()
                End If
                ctrlArpsCoeff.dgv_Coeff.DataSource = arpsDS.Coeff
                ctrlArpsCoeff.dgv_Coeff.ReadOnly = True
                ctrlArpsCoeff.dgv_Coeff.AllowUserToAddRows = False
                ctrlArpsCoeff.dgv_Coeff.AllowUserToDeleteRows = False

                ctrlArpsLimitCost.dgv_LimitCost.DataSource = arpsDS.LimitCost
                ctrlArpsLimitCost.dgv_LimitCost.ReadOnly = True
                ctrlArpsLimitCost.dgv_LimitCost.AllowUserToAddRows = False
                ctrlArpsLimitCost.dgv_LimitCost.AllowUserToDeleteRows = False

            Catch ex As Exception
                Misc.ShowExtError(ex.Message, ex.ToString())
            End Try

            Try
                ' Runs in its own Try, so a failure in the estimate-loading block above does not
                ' stop the saved settings from being read.
                If smetaLoader IsNot Nothing Then
                    smetaLoader.ReadDataSet(xmlDS)

                    ctrlCoeff.dgv_Coeff.DataSource = xmlDS.Coeff
                    ctrlLimitCost.dgv_LimitCost.DataSource = xmlDS.LimitCost

                    ' Only the first Settings row is used. With no row, the combo box keeps its
                    ' default selection.
                    If xmlDS.Settings.Rows.Count > 0 Then
                        Dim settingsRow As dsARPS.SettingsRow = xmlDS.Settings.Rows(0)
                        cbSmetaType.SelectedValue = settingsRow.SmetaType
                    End If
                    ' Positions are seeded from the estimate only when none were saved. Once saved
                    ' positions exist, they are shown as they are and not refreshed from the
                    ' estimate.
                    If xmlDS.Position.Rows.Count = 0 Then xmlDS.Position.Merge(arpsDS.Position)
                    dgv_WorkVolMeasureCoeff.DataSource = xmlDS.Position
                End If
            Catch ex As Exception
                Misc.ShowExtError(ex.Message, ex.ToString())
            End Try

            Me.StartPosition = FormStartPosition.CenterParent
            ReadTemplate()
        End If
    End Sub
    Private Sub ReadTemplate()
        Try
            ctrlCoeffTemplate.dgv_Coeff.DataSource = Nothing ' bound again below: Mono's grid shows no rows read into its bound table
            templateDS.Coeff.Clear()
            ' The grid is left unbound and the table cleared when there is no loader, so no stale
            ' template rows remain.
            If smetaLoader Is Nothing Then
                Exit Sub
            End If
            smetaLoader.ReadTemplate(templateDS)
            ctrlCoeffTemplate.dgv_Coeff.DataSource = templateDS.Coeff
            tbCurrentTemplate.Text = SM.SmetaTemplateXmlFileName
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Keeps Settings at a single row: it reuses row 0 if present, otherwise it adds one. Calling
    ''' it repeatedly never adds duplicates.
    ''' </summary>
    Private Sub SaveSettings()
        Dim settingsRow As dsARPS.SettingsRow
        If xmlDS.Settings.Rows.Count > 0 Then
            settingsRow = xmlDS.Settings.Rows(0)
        Else
            settingsRow = xmlDS.Settings.NewSettingsRow
            xmlDS.Settings.Rows.Add(settingsRow)
        End If
        settingsRow.SmetaType = cbSmetaType.SelectedValue
    End Sub
    ''' <summary>
    ''' The settings row is filled before subscribers are told through evSave. EndEdit then commits
    ''' any cell still being edited in the positions grid, so that value reaches xmlDS before
    ''' SaveDataSet writes it.
    ''' </summary>
    Private Sub Save()
        Try
            SaveSettings()
            RaiseEvent evSave()
            dgv_WorkVolMeasureCoeff.EndEdit()
            If smetaLoader IsNot Nothing Then
                smetaLoader.SaveDataSet(xmlDS)
            End If
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' The confirmation appears only when there are coefficients or limit costs to save. Both
    ''' counts are evaluated, because Or does not short-circuit.
    ''' </summary>
    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        If xmlDS.LimitCost.Rows.Count > 0 Or xmlDS.Coeff.Rows.Count > 0 Then
            If MsgBox("При сохранении коэффициентов все коэффициенты из сметы на уровне документа при загрузке будут заменяться на введенные коэффициенты. Если в файле сметы состав коэффициентов изменится, их надо будет вносить вручную в данные настройки." & vbCrLf & "Продолжить?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Save()
            End If
        Else
            Save()
        End If
        ' Reached whichever answer is given, so answering No skips Save but still closes the
        ' dialog with OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub AddAllCoeffButton_Click(sender As Object, e As EventArgs) Handles AddAllCoeffButton.Click
        ' Merge matches rows by the table's primary key, if one is defined; without a key, each
        ' click appends another copy of every row. The grid is bound again after it: Mono's grid, bound during a Merge, shows none of the rows.
        ctrlCoeff.dgv_Coeff.DataSource = Nothing
        xmlDS.Coeff.Merge(arpsDS.Coeff)
        ctrlCoeff.dgv_Coeff.DataSource = xmlDS.Coeff
    End Sub

    ''' <summary>
    ''' Same unbind, merge and rebind sequence as the coefficient button, applied to limit costs.
    ''' </summary>
    Private Sub addAllLimitCostsButton_Click(sender As Object, e As EventArgs) Handles addAllLimitCostsButton.Click
        ctrlLimitCost.dgv_LimitCost.DataSource = Nothing
        xmlDS.LimitCost.Merge(arpsDS.LimitCost)
        ctrlLimitCost.dgv_LimitCost.DataSource = xmlDS.LimitCost
    End Sub

    ''' <summary>
    ''' Only the chosen file's name without extension is stored in SM. ReadTemplate then reads the
    ''' template through the loader, not from the chosen path directly.
    ''' </summary>
    Private Sub tsbSelect_Click(sender As Object, e As EventArgs) Handles tsbSelect.Click
        Try
            Dim defaultFileName As String = SM.SmetaTemplateXmlPath
            Dim openFileDialog As New OpenFileDialog
            openFileDialog.InitialDirectory = IO.Path.GetDirectoryName(defaultFileName)
            openFileDialog.FileName = IO.Path.GetFileName(defaultFileName)
            openFileDialog.Filter = String.Format("Шаблон коэффициентов (*.xml)|*.xml")
            openFileDialog.Title = "Выбор шаблона коэффициентов"
            If openFileDialog.ShowDialog = DialogResult.OK Then
                SM.SmetaTemplateXmlFileName = IO.Path.GetFileNameWithoutExtension(openFileDialog.FileName)
                ReadTemplate()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The timestamp includes milliseconds, so two creates give different names. The cleared
    ''' template is not written until the save button is pressed.
    ''' </summary>
    Private Sub tsbCreate_Click(sender As Object, e As EventArgs) Handles tsbCreate.Click
        SM.SmetaTemplateXmlFileName = "Шаблон коэффициентов " & Date.Now.ToString("yyyy_MM_ddTHH_mm_ss_fff")
        tbCurrentTemplate.Text = SM.SmetaTemplateXmlFileName
        templateDS.Coeff.Clear()
    End Sub

    ''' <summary>
    ''' Writes templateDS through the loader, including after a create that left it empty.
    ''' </summary>
    Private Sub tsbSave_Click(sender As Object, e As EventArgs) Handles tsbSave.Click
        Try
            If smetaLoader IsNot Nothing Then
                smetaLoader.SaveTemplate(templateDS)
            End If
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Nothing happens when no file exists at the current template path. The chosen target is
    ''' overwritten after the dialog's own prompt.
    ''' </summary>
    Private Sub tsbExport_Click(sender As Object, e As EventArgs) Handles tsbExport.Click
        Try
            Dim defaultFileName As String = SM.SmetaTemplateXmlPath
            If IO.File.Exists(defaultFileName) Then
                Dim saveFileDialog As New SaveFileDialog
                saveFileDialog.FileName = IO.Path.GetFileName(defaultFileName)
                saveFileDialog.Filter = String.Format("Шаблон коэффициентов (*.xml)|*.xml")
                saveFileDialog.OverwritePrompt = True
                saveFileDialog.AddExtension = True
                saveFileDialog.DefaultExt = "xml"
                saveFileDialog.Title = "Экспорт шаблона коэффициентов"

                If saveFileDialog.ShowDialog = DialogResult.OK Then
                    IO.File.Copy(defaultFileName, saveFileDialog.FileName, True)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' SmetaTemplateXmlFileName is set before SmetaTemplateXmlPath is read for the copy target. The
    ''' copy overwrites an existing file there, and ReadTemplate then loads it into the grid.
    ''' </summary>
    Private Sub tsbImport_Click(sender As Object, e As EventArgs) Handles tsbImport.Click
        Try
            Dim openFileDialog As New OpenFileDialog
            openFileDialog.Filter = String.Format("Шаблон коэффициентов (*.xml)|*.xml")
            openFileDialog.Title = "Импорт шаблона коэффициентов"
            If openFileDialog.ShowDialog = DialogResult.OK Then
                SM.SmetaTemplateXmlFileName = IO.Path.GetFileNameWithoutExtension(openFileDialog.FileName)
                IO.File.Copy(openFileDialog.FileName, SM.SmetaTemplateXmlPath, True)
                tbCurrentTemplate.Text = SM.SmetaTemplateXmlFileName
                ReadTemplate()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
