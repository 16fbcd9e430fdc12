''' <summary>
''' A mail form built over a LocalMailManager that shows its delete menu item and, when the receive
''' button is clicked, runs the manager's receive-and-register work through a progress controller,
''' then shows the returned result text.
''' </summary>
Public Class LoadFromLocalReceiver

    Public Sub New()
        ' Этот вызов является обязательным для конструктора форм Windows Form Designer.
        MyBase.New(New LocalMailManager())
        ' Добавьте все инициализирующие действия после вызова InitializeComponent().
        Me.InitializeComponent()
        Me.DeleteToolStripMenuItem.Visible = True
    End Sub


    Private Sub ReceiveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiveBtn.Click
        Try
            Dim clearSel As Boolean = False
            ' Remember whether the grid had no selection before receiving, so any selection that
            ' appears during the work can be cleared at the end.
            If Me.DocumentsGridView.SelectedRows.Count = 0 Then clearSel = True

            Dim lMan As LocalMailManager = CType(Me.eManager, LocalMailManager)
            If lMan IsNot Nothing Then
                Dim pr As New ProgressController(
                    New ProgressController.DoWorkFunc(AddressOf lMan.ReceiveAndRegister),
                    My.Resources.strings.Excel_ReceivingDocsFromMail)
                Dim eRes As EmailManager.ExecResult = CType(pr.DoWork(False), EmailManager.ExecResult)
                ' A message box appears only when the result's text is non-empty.
                If eRes.ToString.Length > 0 Then MsgBox(eRes.ToString(), , Nothing)
            End If
            If clearSel And Me.DocumentsGridView.SelectedRows.Count > 0 Then Me.DocumentsGridView.ClearSelection()
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString())
        End Try
    End Sub

End Class
