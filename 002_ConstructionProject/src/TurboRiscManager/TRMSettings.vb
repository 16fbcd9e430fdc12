' Settings dialog for the risk calculation. CheckSettings validates the iteration count and
' reserve fields and leaves the result in checkFails, which the Start, Save and Calculate
' Probabilities handlers read before acting. Start and Calculate Probabilities both close the
' dialog with OK and differ only in restoreOriginalState, so the caller tells them apart by that
' flag. MaxIter is read during validation and is expected to be set before the form is shown. On
' load, a grid is filled with the task fields whose reservation tag contains RISK, along with
' their alias or a built-in description.
Imports ConstructionProject.Kit
Imports ConstructionProject.PPSync
Imports System.Text.RegularExpressions
Imports Microsoft.Office.Interop.MSProject
Namespace TurboRiscManager
Friend Class TRMSettings
    'Максимальное количество итераций
    Friend MaxIter As Integer
    'Тип лицензии
    Friend Lic As String = "EDU"
    'Прерывает проверку настроек при обнаружении первой ошибки
    Dim checkFails As Boolean = False
    'Флаг вызова расчёта вероятностей
    Friend restoreOriginalState As Boolean = False
    ''' <summary>
    ''' Informations of usage for fields
    ''' </summary>
    ''' <remarks></remarks>
    Dim fieldsUsage As New Dictionary(Of String, String)
    ''' <summary>
    ''' If validation fails, the error has already been shown and the dialog stays open so the user
    ''' can correct the values.
    ''' </summary>
    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        CheckSettings()
        If Not checkFails Then
            restoreOriginalState = False
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CnlButton.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each probability option overwrites whatever the user typed in riskReserve with a fixed
    ''' preset. CheckSettings only checks that this value is numeric, with no range check.
    ''' </summary>
    Private Sub probability50_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles probability50.CheckedChanged
        riskReserve.Text = "0"
    End Sub
    Private Sub probability75_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles probability75.CheckedChanged
        riskReserve.Text = "65"
    End Sub
    Private Sub probability85_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles probability85.CheckedChanged
        riskReserve.Text = "105"
    End Sub
    Private Sub probability90_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles probability90.CheckedChanged
        riskReserve.Text = "128"
    End Sub

    Private Sub riskReserve_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles riskReserve.TextChanged

    End Sub
    ''' <summary>
    ''' Проверка на корректность заполнения настроек
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CheckSettings()
        ' checkFails is reset so that each validation pass starts clean; the error from an earlier
        ' click is never carried over.
        checkFails = False
        If Not checkFails Then
            ' The settings are assumed to fail until every check passes, and only the innermost
            ' Else clears the flag. For example, with MaxIter 1000 and nIter "1500", the count
            ' passes the 1..3000 range but exceeds the cap, so the check fails.
            checkFails = True
            Dim iters = nIter.Text
            Dim num = riskReserve.Text
            ' Both fields must be numeric first. The iteration count must then satisfy 0 < n <
            ' 3001, where fractional text such as "2500.5" passes because it is compared with
            ' CDbl. A MaxIter of 0 means no licence cap is applied.
            If Not IsNumeric(iters) Or Not IsNumeric(num) Then
                MessageBox.Show(My.Resources.strings.MSG_NOTANUMBER, "Turbo Risk Manager", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf 0 < CDbl(iters) And 3001 > CDbl(iters) Then
                'проверяем не превышает ли количество итераций установленное значение в лицензии
                If MaxIter <> 0 And CDbl(iters) > MaxIter Then
                    MessageBox.Show(My.Resources.strings.TRM_MSG_LIC_TOOMANYITERS & " " & MaxIter, "Turbo Risk Manager", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    checkFails = False
                End If
            Else
                ' Reached when the iteration count is numeric but outside the range, for example
                ' "0" or "3001".
                MessageBox.Show(My.Resources.strings.TRM_MSG_ERRITERNUM, "Turbo Risk Manager", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Nothing is stored unless validation passes. Check box states are written as their Boolean
    ''' ToString text, "True" or "False", under fixed keys.
    ''' </summary>
    Private Sub SaveSettingsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSettingsButton.Click
        CheckSettings()
        If Not checkFails Then
            'Сохраняем настройки
            SM.settingsStoreManager.SetItem("TRM_iter", nIter.Text)
            SM.settingsStoreManager.SetItem("TRM_reserve", riskReserve.Text)
            SM.settingsStoreManager.SetItem("TRM_estimateBudg", estimateBudg.Checked.ToString)
            SM.settingsStoreManager.SetItem("TRM_optimizeCalc", optimizeCalc.Checked.ToString)
            SM.settingsStoreManager.SetItem("TRM_roundToDays", roundToDays.Checked.ToString)
            SM.settingsStoreManager.SetItem("TRM_useEvents", useEvents.Checked.ToString)
            ' reserveTask is disabled on load, but its current Checked state is still saved.
            SM.settingsStoreManager.SetItem("TRM_reserveTask", reserveTask.Checked.ToString)
            SM.settingsStoreManager.Save()
            SM.settingsStoreManager.Load()
        End If
    End Sub
    ''' <summary>
    ''' Does nothing once checkFails is already set, so only the first invalid field produces a
    ''' message. An empty box is accepted. A name is valid when FieldNameToFieldConstant does not
    ''' throw for the given field type, which defaults to task fields.
    ''' </summary>
    Private Sub CFCheck(ByVal cfBox As TextBox, Optional ByVal fType As PjFieldType = Microsoft.Office.Interop.MSProject.PjFieldType.pjTask)
        If Not checkFails Then
            Dim cf As String = cfBox.Text
            If cf <> String.Empty Then
                Try
                    PPInterop.application.FieldNameToFieldConstant(cf, fType)
                Catch ex As Exception
                    checkFails = True
                    MsgBox(String.Format(My.Resources.messages.invalidFieldName, cf))
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same validation as Start, but sets restoreOriginalState to True so the caller can
    ''' tell this exit apart from a normal run.
    ''' </summary>
    Private Sub CalcProbabilitiesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcProbabilitiesButton.Click
        CheckSettings()
        If Not checkFails Then

            restoreOriginalState = True
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub TRMSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        reserveTask.Enabled = False 'заготовка для будущий релизов

        Try
            ' заполняем список полей Turbo Risk Manager и их назначение

            fieldsUsage.Add("RISK.TRMDurationPrecision", My.Resources.strings.TRM_PrecDur)
            ' fieldsUsage maps a full reservation tag to a description, which serves as the
            ' fallback alias. Dictionary.Add throws on a duplicate key, so this list can be filled
            ' only once per form instance.
            fieldsUsage.Add("RISK.TRMCostPrecision", My.Resources.strings.TRM_PrecCost)
            fieldsUsage.Add("RISK.TRMOptCost", My.Resources.strings.TRM_OptimisticCostEstim)
            fieldsUsage.Add("RISK.TRMEstCost", My.Resources.strings.TRM_ExpectedCost)
            fieldsUsage.Add("RISK.TRMPesCost", My.Resources.strings.TRM_PessimCostEstim)
            fieldsUsage.Add("RISK.TRMPreciseCost", My.Resources.strings.TRM_CalculatedCost)
            fieldsUsage.Add("RISK.TRMCostDisp", My.Resources.strings.TRM_CostDispertion)
            fieldsUsage.Add("RISK.TRMOptDuration", My.Resources.strings.TRM_OptimisticDurEstim)
            fieldsUsage.Add("RISK.TRMEstDuration", My.Resources.strings.TRM_ExpectedDur)
            fieldsUsage.Add("RISK.TRMPesDuration", My.Resources.strings.TRM_PessimisticDurEstim)
            fieldsUsage.Add("RISK.TRMPreciseDuration", My.Resources.strings.TRM_DurCalculated)
            fieldsUsage.Add("RISK.TRMDurationDisp", My.Resources.strings.TRM_DurDispertion)
            fieldsUsage.Add("RISK.TRMOutlineCode", My.Resources.strings.TRM_Sceenario)

            Dim sett = SM.GlobalFieldSettings
            Dim dtFields As New DataTable
            ' A copy of the field table is iterated, so the shared PjTaskFields table is left
            ' unchanged.
            Dim dtPjFields = PPInterop.PjTaskFields.Copy
            dtFields.Columns.Add(Me.FieldName.Name, System.Type.GetType("System.String"))
            dtFields.Columns.Add(FieldUsage.Name, System.Type.GetType("System.String"))
            Dim fnExpr As String
            ' Selects the column shown as the field name: "Name" when the language is EN, and
            ' "LocalName" otherwise.
            fnExpr = CStr(IIf(SM.Language = "EN", "Name", "LocalName"))

            Dim fieldName As String, fieldAlias As String, reservedBy As String
            For Each pjRow As DataRow In dtPjFields.Rows
                ' Rows.Find looks up the field by its Name, which requires the settings table to
                ' have a primary key. Fields without a settings row are skipped.
                Dim sRow = sett.Rows.Find(pjRow.Item("Name").ToString)
                If Not IsNothing(sRow) Then
                    If Not IsDBNull(sRow.Item("ReservedBy")) Then
                        reservedBy = sRow.Item("ReservedBy")
                        ' IsMatch finds "RISK" anywhere in the tag, so any tag containing it
                        ' qualifies, not only those starting with "RISK.".
                        If Regex.IsMatch(reservedBy, "RISK") Then
                            fieldAlias = sRow.Item("FieldAlias").ToString
                            ' A stored alias takes priority. If the alias is empty, the
                            ' description registered for the exact tag is used, and a tag with no
                            ' entry gets an empty alias.
                            If IsDBNull(fieldAlias) Or String.IsNullOrEmpty(fieldAlias) Then
                                If fieldsUsage.ContainsKey(reservedBy) Then
                                    fieldAlias = fieldsUsage(reservedBy)
                                Else
                                    fieldAlias = ""
                                End If
                            End If
                            ' Adds one grid row per qualifying field, holding the display name and
                            ' the alias or description.
                            dtFields.Rows.Add(pjRow.Item(fnExpr), fieldAlias)
                        End If
                    End If
                End If
            Next
            ' The grid is bound to the newly built table.
            dgvTRMFields.DataSource = dtFields
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

End Class
End Namespace
