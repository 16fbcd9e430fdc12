' Copies the minDuration and maxDuration settings into two text fields on load, and writes the
' field text back under the same keys on save.
#Region "Imports"
Imports ixlemex.Misc

#End Region

Public Class ManagementRisksControl

#Region "loading/saving settings"
    Public Overrides Sub LoadSettings()
        Try
            Me.minDuration.Text = SM.settingsStoreManager.GetItem("minDuration")
            Me.maxDuration.Text = SM.settingsStoreManager.GetItem("maxDuration")
            ' Set only after both fields load; an exception skips it and shows the error instead.
            IsSettingsLoaded = True
        Catch ex As Exception
            ShowErrorDialog(ex.ToString)
        End Try
    End Sub

    Public Overrides Sub SaveSettings()
        ' Both fields are checked, with their label text, before any value is written.
        NumericCheck(Me.minDuration, Label_minDuration.Text)
        NumericCheck(Me.maxDuration, Label_maxDuration.Text)
        Try
            SM.settingsStoreManager.SetItem("minDuration", Me.minDuration.Text)
            SM.settingsStoreManager.SetItem("maxDuration", Me.maxDuration.Text)
        Catch ex As Exception
            ShowErrorDialog(ex.ToString)
        End Try
    End Sub
#End Region

End Class
