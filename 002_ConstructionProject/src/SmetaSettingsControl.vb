''' <summary>
''' Binds a settings panel to estimate-loading options. LoadSettings copies values from fields on
''' SM.Smeta, on Smeta.ARPSDoc.SmetaLoadSettings and from the settingsStoreManager key
''' "showTEToolBar" into the controls. SaveSettings writes the same controls back to the same
''' places. The reversal-behavior combo box is bound in the constructor, before LoadSettings sets
''' its SelectedValue. While the fast-load checkbox is checked, it hides the work-volume resource
''' and custom-field controls.
''' </summary>
Public Class SmetaSettingsControl
    Public Sub New()

        ' Этот вызов является обязательным для конструктора.
        InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова InitializeComponent().
        Me.cbReversalPositionsBehavior.DataSource = Smeta.ARPSDoc.SmetaLoadSettings.svl_ReversalPositionsBehavior.GetList()
        ' Items are matched by Value and shown by Name, so SelectedValue set in LoadSettings
        ' selects the item whose Value matches.
        Me.cbReversalPositionsBehavior.ValueMember = "Value"
        Me.cbReversalPositionsBehavior.DisplayMember = "Name"
    End Sub

    Private Sub cb_FastLoad_CheckedChanged(sender As Object, e As EventArgs) Handles cb_FastLoad.CheckedChanged
        ' These three controls are only hidden; SaveSettings still writes their values.
        assignWorkVolumResource.Visible = Not cb_FastLoad.Checked
        cfWorkVolMeasure.Visible = Not cb_FastLoad.Checked
        Label_cfWorkVolMeasure.Visible = Not cb_FastLoad.Checked
    End Sub

    Public Overrides Sub LoadSettings()
        Try
            cb_FastLoad.Checked = SM.Smeta._FastLoad
            cfWorkVolMeasure.Text = SM.Smeta._cfWorkVolMeasure.Name
            replaceSymbol.Text = SM.Smeta._replaceSymbol
            optimizeMeasure.Checked = SM.Smeta._optimizeMeasure

            ' A missing key reads as False.
            showTEToolBar.Checked = settingsStoreManager.GetBool("showTEToolBar", False)

            ' Any mode string other than ByGroups or NotLoad, including an empty one, selects
            ' LoadAll.
            Select Case SM.Smeta._resLoadMode
                Case "ByGroups" : resLoadMode_ByGroups.Checked = True
                Case "NotLoad" : resLoadMode_NotLoad.Checked = True
                Case Else : resLoadMode_LoadAll.Checked = True
            End Select
            assignWorkVolumResource.Checked = SM.Smeta._assignWorkVolumResource
            createOthersNorm.Checked = SM.Smeta._createOthersNorm
            createUnaccountedNorm.Checked = SM.Smeta._createUnaccountedNorm
            separateDrivers.Checked = SM.Smeta._separateDrivers
            cbReversalPositionsBehavior.SelectedValue = CInt(Smeta.ARPSDoc.SmetaLoadSettings._ReversalPositionsBehavior)
            cbByChapters.Checked = Smeta.ARPSDoc.SmetaLoadSettings._LoadByChapters
            cbKZcalc.Checked = Smeta.ARPSDoc.SmetaLoadSettings._KZCalc
            ' Set only when every assignment above succeeded; an exception skips it and shows the
            ' full exception text instead.
            IsSettingsLoaded = True
        Catch ex As Exception
            ixlemex.Misc.ShowErrorDialog(ex.ToString)
        End Try
    End Sub

    Public Overrides Sub SaveSettings()
        ' Runs outside the Try, so an exception here reaches the caller instead of the error
        ' dialog.
        CFCheck(cfWorkVolMeasure, Microsoft.Office.Interop.MSProject.PjFieldType.pjTask)

        Try
            ' Stored as the Boolean's text, which LoadSettings reads back through GetBool.
            settingsStoreManager.SetItem("showTEToolBar", showTEToolBar.Checked().ToString)
            SM.Smeta._FastLoad = cb_FastLoad.Checked
            SM.Smeta._cfWorkVolMeasure = New CFSetting(cfWorkVolMeasure.Text)
            SM.Smeta._replaceSymbol = replaceSymbol.Text
            SM.Smeta._optimizeMeasure = optimizeMeasure.Checked
            ' ByGroups takes priority, then NotLoad, otherwise LoadAll; these are the three
            ' strings LoadSettings recognizes.
            SM.Smeta._resLoadMode = IIf(resLoadMode_ByGroups.Checked, "ByGroups", IIf(resLoadMode_NotLoad.Checked, "NotLoad", "LoadAll"))
            SM.Smeta._assignWorkVolumResource = assignWorkVolumResource.Checked
            SM.Smeta._createOthersNorm = createOthersNorm.Checked
            SM.Smeta._createUnaccountedNorm = createUnaccountedNorm.Checked
            SM.Smeta._separateDrivers = separateDrivers.Checked
            Smeta.ARPSDoc.SmetaLoadSettings._ReversalPositionsBehavior = cbReversalPositionsBehavior.SelectedValue
            Smeta.ARPSDoc.SmetaLoadSettings._LoadByChapters = cbByChapters.Checked
            Smeta.ARPSDoc.SmetaLoadSettings._KZCalc = cbKZcalc.Checked
        Catch ex As Exception
            ixlemex.Misc.ShowErrorDialog(ex.ToString)
        End Try
    End Sub


End Class
