''' <summary>
''' Form for creating or editing a location record. The constructor either marks the form as new or
''' loads the existing location by code and remembers that code. On load, the text boxes are bound
''' to the location's Code, Name and Prio, so edits go straight into _location. Save checks the
''' code, asks how to treat a changed code, passes the original code to PmLocation.Save, and closes
''' the form only if saving succeeds.
''' </summary>
Public Class LocationEditor

    Private _location As New PmLocation
    Private _oldCode As String = Nothing

    Private _isNew As Boolean

    Public Sub New(Optional ByVal locationCode As String = Nothing)
        ' Этот вызов является обязательным для конструктора.
        InitializeComponent()

        ' With no code given, the record is new and _oldCode stays Nothing.
        If locationCode Is Nothing Then
            _isNew = True
            Return
        End If

        _oldCode = locationCode
        _location.GetByCode(locationCode)

    End Sub

    Private Sub LocationEditor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tbCode.DataBindings.Add("Text", _location, "Code")
        tbName.DataBindings.Add("Text", _location, "Name")
        tbPrio.DataBindings.Add("Text", _location, "Prio")

    End Sub

    Private Sub bCancel_Click(sender As Object, e As EventArgs) Handles bCancel.Click
        Close()

    End Sub

    Private Sub bSave_Click(sender As Object, e As EventArgs) Handles bSave.Click
        If _isNew And String.IsNullOrEmpty(_location.Code) Then
            Misc.WarningMsg(My.Resources.messages.Pm_CodeIsEmpty)
            Return
        End If

        ' Answering No restores the original code and clears _oldCode, so Save receives Nothing
        ' and there is no rename. Answering Yes keeps the new code and passes the original one in
        ' _oldCode.
        If Not _isNew And _oldCode <> _location.Code Then
            Dim answer = MessageBox.Show(My.Resources.messages.Pm_ChangeCode, My.Resources.strings.TurboPlanner, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If answer = DialogResult.Cancel Then Return
            If answer = DialogResult.No Then
                _location.Code = _oldCode
                _oldCode = Nothing
            End If
        End If

        'сохраняемся, при успехе закрываем форму
        If _location.Save(_isNew, _oldCode) Then Close()

    End Sub
End Class
