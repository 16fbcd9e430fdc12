''' <summary>
''' Shows one template as a name label and a picture, and raises TemplateClick with the control
''' itself as sender when either is clicked. While isSelected is false, hovering switches the border
''' to 3D and leaving restores a single border. Once isSelected is true, hover and click are both
''' ignored.
''' </summary>
Public Class TemplateControl
    Public tpl As New Template
    Public TemplateClick As EventHandler
    Public CmpName As String = String.Empty
    Public isSelected As Boolean = False
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(tpl As Template, Optional companyName As String = "")
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.tpl = tpl
        lTplName.Text = tpl.Name
        CmpName = companyName
        ' A negative Id marks the create-new entry, which gets a built-in image instead of a
        ' loaded one.
        If Me.tpl.Id < 0 Then
            Me.pbTplImage.Image = My.Resources.images.CreateTemplate
        Else
            ' An empty image path is replaced by a placeholder address and written back into the
            ' passed-in Template.
            tpl.Imange = IIf(String.IsNullOrEmpty(tpl.Imange), "http://www.vendor.example/images/placeholder-100x100.gif", tpl.Imange)
            Me.pbTplImage.ImageLocation = tpl.Imange
        End If
    End Sub

    Public Sub TemplateControl_MouseLeave(sender As Object, e As EventArgs) Handles lTplName.MouseLeave, pbTplImage.MouseLeave
        If isSelected Then Return
        BorderStyle = BorderStyle.FixedSingle
    End Sub

    Public Sub TemplateControl_MouseMove(sender As Object, e As MouseEventArgs) Handles lTplName.MouseMove, pbTplImage.MouseMove
        If isSelected Then Return
        BorderStyle = BorderStyle.Fixed3D
    End Sub

    Private Sub Template_Click(sender As Object, e As EventArgs) Handles lTplName.Click, pbTplImage.Click
        If isSelected Then Return
        If TemplateClick IsNot Nothing Then
            TemplateClick.Invoke(Me, e)
        End If
    End Sub
End Class
