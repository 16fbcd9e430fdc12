''' <summary>
''' Dialog that collects a name, description, icon URL and public flag for a new template. It sends
''' them to the config web service with the type and company of the Template given at construction.
''' DialogResult is OK only after the service reports success. Cancel, validation warnings and
''' errors leave it not OK.
''' </summary>
Public Class TemplateCreate

    Private tpl As New Template
    Public Sub New()

        ' Этот вызов является обязательным для конструктора форм Windows.
        InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова InitializeComponent().

    End Sub

    Public Sub New(tpl As Template, typeName As String, companyName As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.tpl = tpl
        lTypeName.Text = typeName
        lCompanyName.Text = companyName
    End Sub

    Private Sub bCancel_Click(sender As Object, e As EventArgs) Handles bCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub bCreate_Click(sender As Object, e As EventArgs) Handles bCreate.Click
        Try
            If tbName.Text = String.Empty Then
                MessageBox.Show(My.Resources.messages.DataEmpty, My.Resources.strings.NorveRio,
                                MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            Dim s As String = ""

            If Not String.IsNullOrEmpty(tbDesc.Text) Then
                ' Joins the description lines with "::" as separator.
                For Each line As String In tbDesc.Lines
                    s = $"{s}::{line}"
                Next
                ' For example, lines "a" and "b" build "::a::b", and cutting the first two
                ' characters leaves "a::b".
                s = s.Substring(2, s.Length - 2)
            End If

            Using manager As New tpwebconfig.CnfdataControllerPortTypeClient
                Dim result As String() = manager.TemplateCreate(SM.CurrentUser.SID, SM.ComputerID, tbName.Text, s, 1, tbURLIcon.Text, _
                                                                tpl.TypeId, IIf(cbPublic.Checked, 1, 0), tpl.CompanyId)
                ' A first element of 0 means the call failed, and the second element holds the
                ' error passed to ShowError; the dialog then stays open.
                If result(0) = 0 Then
                    MessageBox.Show(WebServiceManager.ShowError(result(1), False), My.Resources.strings.NorveRio,
                                  MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End If
            End Using
            DialogResult = Windows.Forms.DialogResult.OK
            Close()
        Catch exc As Exception
            ' Any exception, including a failed service call, is reported here and leaves the
            ' dialog open without setting DialogResult.
            ShowExtError(exc.Message, exc.ToString)
            Return
        End Try
    End Sub
End Class
