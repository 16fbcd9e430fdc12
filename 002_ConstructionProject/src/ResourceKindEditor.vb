''' <summary>
''' Edits one resource kind through a form whose text boxes and type combo are bound to a single
''' ResourceKind object, either a new one or one loaded by code. On load it adds one tab per scale,
''' each hosting a rate editor over that scale's list. Saving checks the code, asks about a changed
''' code, then passes the new flag and old code to Save.
''' </summary>
Public Class ResourceKindEditor
    Private _resKind As New ResourceKind
    Private _oldCode As String = Nothing
    Private _isNew As Boolean

    Public Sub New(Optional resKindCode As String = Nothing)

        InitializeComponent()

        If resKindCode Is Nothing Then
            _isNew = True
        Else
            _oldCode = resKindCode
            ' Loads the record before the Load handler binds to it; _oldCode keeps the original
            ' code for the comparison on save.
            _resKind.GetByCode(resKindCode)
        End If
    End Sub

    Private Sub ResourceKindEditor_Load(sender As Object, e As EventArgs) Handles Me.Load
        tbCode.DataBindings.Add("Text", _resKind, "Code")
        tbName.DataBindings.Add("Text", _resKind, "Name")
        tbMeasure.DataBindings.Add("Text", _resKind, "Measure")

        cbType.Items.Clear()
        cbType.DataSource = Smeta.ARPSScheme.Resource.TypeNames
        ' Type is bound as SelectedIndex, so it is treated as an index into TypeNames.
        cbType.DataBindings.Add("SelectedIndex", _resKind, "Type")

        'Расценки по шкалам
        For Each scaleItem As Scale In _resKind.ScaleList
            Dim tp As TabPage = New TabPage(scaleItem.Name)
            tp.Tag = scaleItem.Code
            Dim rascCtrl = New ScaleRascenkaControl(scaleItem.RascenkaList)
            rascCtrl.Dock = DockStyle.Fill
            tp.Controls.Add(rascCtrl)
            tcRascenka.TabPages.Add(tp)
        Next
    End Sub

    Private Sub bCancel_Click(sender As Object, e As EventArgs) Handles bCancel.Click
        Me.Close()
    End Sub

    Private Sub bSave_Click(sender As Object, e As EventArgs) Handles bSave.Click
        If _isNew And String.IsNullOrEmpty(_resKind.Code) Then
            Misc.WarningMsg(My.Resources.messages.Pm_CodeIsEmpty)
            Return
        ElseIf Not _isNew And Not _oldCode = _resKind.Code Then
            Select Case MessageBox.Show(My.Resources.messages.Pm_ChangeCode, My.Resources.strings.TurboPlanner, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                Case Windows.Forms.DialogResult.Cancel
                    Return
                Case Windows.Forms.DialogResult.No
                    _resKind.Code = _oldCode
                    _oldCode = Nothing
            End Select
        End If

        ' On failure the form stays open so the user can retry.
        If Not _resKind.Save(_isNew, _oldCode) Then
            MsgBox(My.Resources.messages.ULTRA_ResKindSaveFailed)
            Return
        End If

        Close()
    End Sub

End Class
