''' <summary>
''' A dialog that shows one template's fields for editing and sends the edited values to the web
''' service's template update call. Init must run first: it fills the controls and keeps the
''' template id that the save handler later sends. The description is stored as one string with "::"
''' between lines, so Init splits it into text box lines and saving joins them back. A result of 1
''' closes the form with OK, a result of 0 shows an error, and Cancel closes it with No.
''' </summary>
Public Class TemplateEdit
    Dim tplId As Integer = 0
    Sub New()
        InitializeComponent()
    End Sub
    Public Sub Init(tpl As Template, typeList As List(Of CBList))
        tplId = tpl.Id
        tbName.Text = tpl.Name
        ' A description of "a::b" becomes the two lines "a" and "b".
        Dim arrMessage As String() = tpl.Description.Split(New String() {"::"}, StringSplitOptions.None)
        For fir_i As Integer = 0 To arrMessage.Length - 1 Step 1
            tbDescription.AppendText(arrMessage(fir_i))
            ' No newline goes after the last part, so loading and saving again gives back the same
            ' string.
            If fir_i <> arrMessage.Length - 1 Then
                tbDescription.AppendText(System.Environment.NewLine)
            End If
        Next
        cbType.Items.Clear()
        cbType.DataSource = typeList
        For Each item As CBList In typeList
            ' If no item matches the template's type, the combo box keeps its default selection.
            If item.Value = tpl.TypeId Then
                cbType.SelectedItem = item
                Exit For
            End If
        Next
        tbURLIcon.Text = tpl.Imange
        cbPublic.Checked = tpl.IsPublic

    End Sub

    Private Sub bCancel_Click(sender As Object, e As EventArgs) Handles bCancel.Click
        DialogResult = System.Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    Private Sub bEdit_Click(sender As Object, e As EventArgs) Handles bEdit.Click
        Using webCnf As New tpwebconfig.CnfdataControllerPortTypeClient
            Dim selVal As CBList = cbType.SelectedValue
            Dim description As String = ""
            If Not String.IsNullOrEmpty(tbDescription.Text) Then
                For Each message As String In tbDescription.Lines
                    ' Each line gets a "::" prefix, so lines "a" and "b" build "::a::b".
                    description = String.Format("{0}::{1}", description, message)
                Next
                ' This removes the leading "::", so "::a::b" becomes "a::b".
                description = description.Substring(2, description.Length - 2)
            End If
            Dim ret As String() = webCnf.TemplateUpdate(SM.CurrentUser.SID,
                                                            tplId,
                                                            tbName.Text,
                                                            selVal.Value,
                                                            tbURLIcon.Text,
                                                            cbPublic.Checked,
                                                            description)
            ' For any result other than 1 or 0, nothing happens and the form stays open.
            Select Case ret(0)
                Case 1
                    Me.DialogResult = System.Windows.Forms.DialogResult.OK
                    MessageBox.Show(My.Resources.strings.Template_changed,
                                My.Resources.strings.TurboPlanner,
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.Close()
                Case 0
                    ' When the result is 0, the second element holds the error code.
                    WebServiceManager.ShowError(CInt(ret(1)), True)
            End Select
        End Using
    End Sub

End Class
