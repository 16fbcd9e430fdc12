' Shows one chosen template in a modal dialog and lets the user apply, edit or delete it through
' the web service client. The constructor copies the template from the control passed in into this
' form's own template control. The button handlers report the outcome to the caller through
' DialogResult: OK after applying, No after an edit or a deletion.
Imports ConstructionProject.tpwebconfig

Public Class TemplateSelectedControl
    ''' <summary>
    ''' Kept only so it can be handed to the edit dialog in tsbChange_Click.
    ''' </summary>
    Dim typeList As New List(Of CBList)
    Dim typeId As Integer = 1
    Public Sub New(ByVal tplControl As TemplateControl, ByVal typeList As List(Of CBList))

        ' Этот вызов является обязательным для конструктора.
        InitializeComponent()

        ' Добавьте все инструкции инициализации после вызова InitializeComponent().
        Me.tplControl.tpl = tplControl.tpl
        Me.tplControl.lTplName.Text = tplControl.lTplName.Text
        Me.tplControl.isSelected = True
        Me.tplControl.pbTplImage.ImageLocation = Me.tplControl.tpl.Imange
        ' Description holds lines joined by "::", so "A::B" shows as "A" and "B" on separate
        ' lines. None keeps empty pieces, so "A::::B" leaves a blank line between them.
        Dim separator = New String() {"::"}
        Dim words = Me.tplControl.tpl.Description.Split(separator, StringSplitOptions.None)
        For Each word In words
            tbDescription.AppendText(word + Environment.NewLine)
        Next
        Me.typeList = typeList
        ' Templates with an empty CompanyId can be removed or changed only when IsBatman is set;
        ' other users lose both buttons.
        If Not SM.CurrentUser.IsBatman AndAlso String.IsNullOrEmpty(Me.tplControl.tpl.CompanyId) Then
            tsbRemove.Visible = False
            tsbChange.Visible = False
        End If

    End Sub


    Private Sub tsbApplay_Click(sender As Object, e As EventArgs) Handles tsbApplay.Click
        Try

            Using wsTP As New CnfdataControllerPortTypeClient
                ' Element 0 of the reply is a status; when it is 0, element 1 is the error code
                ' handed to ShowError.
                Dim rez() As String = wsTP.TemplateApplay(SM.CurrentUser.SID, CStr(Me.tplControl.tpl.Id), SM.CurrentUser.CompanyId)
                If rez(0) = 0 Then WebServiceManager.ShowError(CInt(rez(1)), True)
                MessageBox.Show(My.Resources.messages.TemplateSuccessfullyApplied, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End Using
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)

        End Try
    End Sub

    Private Sub tsbChange_Click(sender As Object, e As EventArgs) Handles tsbChange.Click
        Try
            Using tplEdit As New TemplateEdit
                tplEdit.Init(Me.tplControl.tpl, typeList)
                ' Only a confirmed edit closes this dialog, and it returns No, the same as a
                ' deletion.
                If tplEdit.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    Me.DialogResult = Windows.Forms.DialogResult.No
                    Me.Close()
                End If
            End Using
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)

        End Try
    End Sub

    Private Sub tsbRemove_Click(sender As Object, e As EventArgs) Handles tsbRemove.Click
        Try

            Using wsTP As New CnfdataControllerPortTypeClient
                Dim rez() As String = wsTP.TemplateDelete1(SM.CurrentUser.SID, CStr(Me.tplControl.tpl.Id))
                If rez(0) = 0 Then WebServiceManager.ShowError(CInt(rez(1)), True)

                ' Setting DialogResult on a form shown with ShowDialog closes it, so no Close call
                ' is needed here.
                Me.DialogResult = Windows.Forms.DialogResult.No

            End Using
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)

        End Try
    End Sub

    Private Sub tsbCansel_Click(sender As Object, e As EventArgs) Handles tsbCansel.Click
        Me.Close()
    End Sub

End Class
