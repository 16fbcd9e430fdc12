''' <summary>
''' Mirrors three error-handling settings on SM.Smeta: LoadSettings turns the stored strings and
''' flag into radio-button and checkbox states, and SaveSettings writes the checked choices back as
''' the same strings.
''' </summary>
Public Class SmetaErrorSettingsControl

    Public Overrides Sub LoadSettings()
        Try

            ' Any value other than the two named ones, including an unset one, falls to Notify,
            ' the default SaveSettings also writes.
            Select Case SM.Smeta._resRepetition
                Case "Consolidate"
                    resRepetition_Consolidate.Checked = True
                Case "Ignore"
                    resRepetition_Ignore.Checked = True
                Case Else
                    resRepetition_Notify.Checked = True
            End Select

            Select Case SM.Smeta._negativeVolums
                Case "Ignore"
                    negativeVolums_Ignore.Checked = True
                Case Else
                    negativeVolums_Notify.Checked = True
            End Select

            cbSilentMode.Checked = SM.Smeta._silentMode

            ' Reached only if every control was set without an exception.
            IsSettingsLoaded = True

        Catch ex As Exception
            ixlemex.Misc.ShowErrorDialog(ex.ToString)
        End Try
    End Sub

    Public Overrides Sub SaveSettings()
        Try

            ' Consolidate takes precedence, then Ignore; with neither checked, Notify is stored.
            SM.Smeta._resRepetition = IIf(resRepetition_Consolidate.Checked, "Consolidate", IIf(resRepetition_Ignore.Checked, "Ignore", "Notify"))
            SM.Smeta._negativeVolums = IIf(negativeVolums_Ignore.Checked, "Ignore", "Notify")
            SM.Smeta._silentMode = cbSilentMode.Checked

        Catch ex As Exception
            ixlemex.Misc.ShowErrorDialog(ex.ToString)
        End Try
    End Sub


End Class
