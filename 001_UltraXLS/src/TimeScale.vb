' A settings panel for a time scale: Init copies a settings object into radio buttons, date
' pickers and field combos, and GetSettingsTs writes the controls back into that same object and
' returns it. Init must run first, because it replaces the internal settings object with the one
' passed in. The start and end combos list only the DATETIME fields of TableFieldList, refilled by
' UpdateFields or its button.
Imports System.ComponentModel

Public Class TimeScale
    Private _ts As New XlsSettingsTS
    Public TableFieldList As BindingList(Of XlsMetadataFields)
    Public Sub Init(settingsTs As XlsSettingsTS, tableFieldList As BindingList(Of XlsMetadataFields), Optional ByVal isProjectTable As Boolean = False)
        _ts = settingsTs
        Me.TableFieldList = tableFieldList
        rbIsEntireProject.Checked = _ts.IsEntireProject
        rbIsSelectedRange.Checked = _ts.IsSelectedRange
        rbIsOpenPeriod.Checked = _ts.IsOpenPeriod
        ' A missing date falls back to the current date and time.
        dtpStartDate.Value = CType(IIf(_ts.StartDate Is Nothing, Date.Now, _ts.StartDate), Date)
        dtpEndDate.Value = CType(IIf(_ts.EndDate Is Nothing, Date.Now, _ts.EndDate), Date)

        ' Project tables are fixed to day granularity, with month and week disabled.
        If isProjectTable Then
            rbIsMonth.Checked = False
            rbIsWeek.Checked = False
            rbIsDay.Checked = True
            rbIsMonth.Enabled = False
            rbIsWeek.Enabled = False
        Else
            rbIsMonth.Enabled = True
            rbIsWeek.Enabled = True
            rbIsMonth.Checked = _ts.IsMonth
            rbIsWeek.Checked = _ts.IsWeek
            rbIsDay.Checked = _ts.IsDay
        End If

        ' The combos are filled here, before the saved field ids are applied below.
        UpdateFields()

        ' Saved settings restore both field ids; new settings only preselect the first end field
        ' whose name contains "finish" or "end", ignoring case.
        If settingsTs.SettingId > 0 Then
            cbStartField.SelectedValue = settingsTs.StartFieldId
            cbEndField.SelectedValue = settingsTs.EndFieldId
        Else
            For Each item As XlsMetadataFields In cbEndField.Items
                If item.Field.ToLower.Contains("finish") Or item.Field.ToLower.Contains("end") Then
                    cbEndField.SelectedItem = item
                    Exit For
                End If
            Next
        End If
    End Sub


    Public Function GetSettingsTs() As XlsSettingsTS
        _ts.IsEntireProject = rbIsEntireProject.Checked
        _ts.IsSelectedRange = rbIsSelectedRange.Checked
        _ts.IsOpenPeriod = rbIsOpenPeriod.Checked
        _ts.StartDate = dtpStartDate.Value
        _ts.EndDate = dtpEndDate.Value
        _ts.IsMonth = rbIsMonth.Checked
        _ts.IsWeek = rbIsWeek.Checked
        _ts.IsDay = rbIsDay.Checked
        _ts.StartFieldId = CInt(cbStartField.SelectedValue)
        _ts.EndFieldId = CInt(cbEndField.SelectedValue)
        Return _ts
    End Function

    Private Sub rbIsSelectedRange_CheckedChanged(sender As Object, e As EventArgs) Handles rbIsSelectedRange.CheckedChanged
        ' The date pickers can be edited only in selected-range mode.
        dtpStartDate.Enabled = rbIsSelectedRange.Checked
        dtpEndDate.Enabled = rbIsSelectedRange.Checked
    End Sub

    Private Sub bUpdateFields_Click(sender As Object, e As EventArgs) Handles bUpdateFields.Click
        UpdateFields()
    End Sub
    Public Sub UpdateFields()
        If TableFieldList IsNot Nothing Then
            ' Each combo gets its own list, so the two selections do not move together.
            cbStartField.DataSource = TableFieldList.Where(Function(q) q.Type = "DATETIME").ToList

            cbEndField.DataSource = TableFieldList.Where(Function(q) q.Type = "DATETIME").ToList
        End If
    End Sub

End Class
