''' <summary>
''' Builds a panel of TemplateControl tiles for one company and sizes it to fit them. With a list,
''' elements 1, 2 and 3 are "::"-separated strings read by position as ids, names and images. A
''' leading create tile with Id -1 is added only when SM.IsFirsInstallation is True and the company
''' id is non-empty. Without a list, only that create tile is shown. Each tile gets a Copy of the
''' reused Template and the shared click handler. Height is the number of rows of eight tiles times
''' the first tile's height plus 10, plus the label. For example, 10 tiles with 150-high tiles gives
''' 2 rows, so 320 plus the label.
''' </summary>
Public Class TemplateCompanyControl
    Dim sep() As String = New String() {"::"}
    Dim tplHeight As Integer = 160
    Dim tplLineCount As Integer = 8
    Dim TemplateClick As EventHandler

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    Public Sub New(companyId As String, companyName As String, typeId As Integer, TemplateClick As EventHandler, _
                   Optional tplList As Object = Nothing)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.lCompanyName.Text = companyName
        
        Dim tpl As New Template(Me.Name, typeId, companyId)
        Me.TemplateClick = TemplateClick
        If tplList Is Nothing Then
            Init(tpl)
        Else
            Init(tplList, tpl)
        End If
    End Sub

    Private Sub Init(tplList As Object, tpl As Template)
        Dim tplNames As String() = tplList(1).split(sep, StringSplitOptions.None)
        Dim tplDesc As String() = tplList(2).split(sep, StringSplitOptions.None)
        Dim tplImanges As String() = tplList(3).split(sep, StringSplitOptions.None)

        tpl.Id = -1
        tpl.Name = My.Resources.strings.CreateTemplate
        tpl.Imange = ""

        For i As Integer = IIf(SM.IsFirsInstallation, -1, 0) To tplNames.Length - 1
            If i < 0 And String.IsNullOrEmpty(tpl.CompanyId) Then
                Continue For
            End If

            If i >= 0 Then
                tpl.Id = tplNames(i)
                tpl.Name = tplDesc(i)
                tpl.Imange = tplImanges(i)
            End If

            Dim ctl = New TemplateControl(tpl.Copy, Me.lCompanyName.Text)
            ctl.TemplateClick = TemplateClick
            Me.flpTemplateList.Controls.Add(ctl)
        Next i
        If Me.flpTemplateList.Controls.Count > 0 Then
            tplHeight = Me.flpTemplateList.Controls(0).Height + 10
        End If

        Me.Height = (Me.flpTemplateList.Controls.Count \ tplLineCount + IIf(Me.flpTemplateList.Controls.Count Mod tplLineCount > 0, 1, 0)) * tplHeight +
                    Me.lCompanyName.Height
    End Sub

    Private Sub Init(tpl As Template)
        tpl.Id = -1
        tpl.Name = My.Resources.strings.CreateTemplate
        Dim ctl = New TemplateControl(tpl.Copy(), Me.lCompanyName.Text)
        ctl.TemplateClick = TemplateClick
        Me.flpTemplateList.Controls.Add(ctl)
        If Me.flpTemplateList.Controls.Count > 0 Then
            tplHeight = Me.flpTemplateList.Controls(0).Height + 10
        End If

        Me.Height = tplHeight + Me.lCompanyName.Height
    End Sub
End Class
