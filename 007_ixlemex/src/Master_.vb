''' <summary>
''' Runs wizard step forms as modal dialogs, giving each the shared MasterData through Tag. OK moves
''' forward and clears loaded; Retry goes back one step, staying at the first, and sets loaded; any
''' other result ends with Cancel. Only an OK on the last form returns OK. With three forms, OK,
''' Retry, OK, OK, OK visits steps 0, 1, 0, 1, 2.
''' </summary>
Module Master_

    Function Master( _
        ByVal stepForms() As System.Windows.Forms.Form, _
        ByVal data As MasterData, _
        ByVal owner As System.Windows.Forms.Form _
    ) As System.Windows.Forms.DialogResult
        ' result da máscara
        Dim R As DialogResult = System.Windows.Forms.DialogResult.Cancel

        If stepForms.Length = 0 Then ' lista vazia - não tem o que rodar
            Return R
        End If

        Dim stepN As Integer = 0
        Dim r2 As DialogResult
        Do
            stepForms(stepN).Tag = data
            r2 = stepForms(stepN).ShowDialog(owner)
            Select Case r2
                Case DialogResult.Abort, DialogResult.Cancel
                    Exit Do
                Case DialogResult.OK
                    stepN += 1
                    data.loaded = False
                Case DialogResult.Retry
                    If stepN > 0 Then stepN -= 1
                    data.loaded = True
                Case Else
                    Exit Do
            End Select
            If stepN >= stepForms.Length Then ' satisfeito os passos solicitados!
                R = r2
                Exit Do
            End If
        Loop

        Return R
    End Function

End Module
