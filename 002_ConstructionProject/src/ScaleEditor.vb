''' <summary>
''' Edits a PmScale, which is new when the constructor gets no code and is otherwise loaded by that
''' code, with the code and name text boxes bound to it. Save first requires a code for a new scale.
''' If an existing scale's code was changed, it asks whether to keep the change, and then passes the
''' new flag and the old code to PmScale.Save.
''' </summary>
Public Class ScaleEditor
    Private _scale As PmScale = New PmScale()
    ''' <summary>
    ''' Keeps the code the scale was loaded with, so Save can tell whether the key was changed.
    ''' </summary>
    Private _oldCode As String = Nothing
    Private _isNew As Boolean

    Public Sub New(Optional scaleCode As String = Nothing)

        ' Этот вызов является обязательным для конструктора.
        InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова InitializeComponent().
        If (scaleCode Is Nothing) Then
            _isNew = True
            Return
        End If

        _oldCode = scaleCode
        _scale.GetByCode(scaleCode)
    End Sub

    Private Sub ScaleEditor_Load(sender As Object, e As EventArgs) Handles Me.Load
        tbCode.DataBindings.Add("Text", _scale, "Code")
        tbName.DataBindings.Add("Text", _scale, "Name")
    End Sub

    Private Sub bCancel_Click(sender As Object, e As EventArgs) Handles bCancel.Click
        Close()
    End Sub

    Private Sub bSave_Click(sender As Object, e As EventArgs) Handles bSave.Click
        If (_isNew And String.IsNullOrEmpty(_scale.Code)) Then
            WarningMsg(My.Resources.messages.Pm_CodeIsEmpty)
            Return
        End If

        ' With Yes the new code stays and the original goes along; for example, renaming "M1" to
        ' "M2" calls Save(False, "M1"). With No, the code goes back and Nothing is passed instead.
        If (Not _isNew And Not (_oldCode = _scale.Code)) Then
            Dim sourceMessage = My.Resources.messages.Pm_ChangeCode
            Dim answer As DialogResult = MessageBox.Show(
                sourceMessage,
                My.Resources.strings.TurboPlanner, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

            If (answer = DialogResult.Cancel) Then
                Return
            ElseIf (answer = DialogResult.No) Then
                _scale.Code = _oldCode
                _oldCode = Nothing
            End If
        End If

        ' The form stays open whenever Save returns False.
        If (_scale.Save(_isNew, _oldCode)) Then
            Close()
        End If
    End Sub
End Class
