' A settings form that shows the processor name, pool size and global path read from CommonMisc,
' and checks that the thread count the user types is a whole number of at least 1.
Imports TP.Exchange

Public Class PrcSettings
    Sub New()

        ' Этот вызов является обязательным для конструктора.
        InitializeComponent()
        Init()
        ' Добавьте все инициализирующие действия после вызова InitializeComponent().
    End Sub

    Sub Init()
        ' Text is appended rather than set, so each call to Init adds the core count and ")"
        ' again.
        Label2.Text &= Environment.ProcessorCount.ToString + ")"
        tbProcName.Text = CommonMisc.ProcessorName
        tbThCount.Text = CStr(CommonMisc.ProcessorPool)
        tbGlobalPath.Text = CommonMisc.ProcessorGlobalPath
    End Sub

    Private Sub tbThCount_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles tbThCount.Validating
        ' If the text is not numeric, CInt throws and the catch cancels validation, so focus stays
        ' in the box. Numeric values below 1, such as "0" or "-3", become "1".
        Try
            If CInt(tbThCount.Text) < 1 Then
                tbThCount.Text = "1"
            End If
        Catch
            e.Cancel = True
            MsgBox("введите числовое значение")
        End Try
    End Sub
End Class
