''' <summary>
''' Form for creating or editing a norm and its resource list. The text boxes are bound to _norm,
''' and an embedded NormResoureControl is built with the norm code from load time. On save, a change
''' between that stored code and the edited code counts as a rename. Resource codes are re-prefixed
''' to match the new norm code and saved in bulk, then a norm with the old code is deleted.
''' </summary>
Public Class NormEditor
    Private _norm As New PmNorm()
    Private _nrc As NormResoureControl
    Private _isNew As Boolean

    Public Sub New(Optional ByVal normCode As String = Nothing)
        ' Этот вызов является обязательным для конструктора.
        InitializeComponent()

        If normCode Is Nothing Then
            _isNew = True
            Return
        End If

        _norm.GetByCode(normCode)
    End Sub

    Private Sub NormEditor_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        tbCode.DataBindings.Add("Text", _norm, "Code")
        tbName.DataBindings.Add("Text", _norm, "Name")
        tbMeasure.DataBindings.Add("Text", _norm, "Measure")

        ' _nrc keeps the code as it was at load, which bSave_Click compares with the edited code
        ' to detect a rename.
        _nrc = New NormResoureControl(_norm.Code) With {.Dock = DockStyle.Fill}
        gbResourceKind.Controls.Add(_nrc)

    End Sub

    Private Sub bCancel_Click(sender As Object, e As EventArgs) Handles bCancel.Click
        Close()
    End Sub

    Private Sub bSave_Click(sender As Object, e As EventArgs) Handles bSave.Click
        If _isNew And String.IsNullOrEmpty(_norm.Code) Then
            Misc.WarningMsg(My.Resources.messages.PmNorm_EmptyCode)
            Return
        End If
        ' oldCode holds the load-time code only if the user changed it; otherwise it is Nothing.
        ' Example: loaded "N1", edited to "N2", so oldCode = "N1".
        Dim oldCode As String = CStr(IIf(_norm.Code <> _nrc.NormCode, _nrc.NormCode, Nothing))
        If _norm.Save(_isNew, oldCode) Then
            If _nrc.NormResList.Count > 0 Then
                For Each nr As PmNormResource In _nrc.NormResList
                    If oldCode IsNot Nothing Then
                        ' After a rename, only the first occurrence of the old prefix is replaced,
                        ' starting at position 1. Example: "N1_A" becomes "N2_A".
                        If nr.Code.IndexOf(oldCode, StringComparison.Ordinal) = 0 Then
                            nr.Code = Replace(nr.Code, oldCode, _norm.Code, 1, 1)
                        End If
                    Else
                        ' Without a rename, a code that starts with "_" gets the norm code in
                        ' front. Example: "_A" becomes "N2_A".
                        If nr.Code.IndexOf("_", StringComparison.Ordinal) = 0 Then
                            nr.Code = String.Format("{0}{1}", _norm.Code, nr.Code)
                        End If
                    End If
                Next
                PmNormResource.Save(_norm.Code, _nrc.NormResList)
            End If

            ' This deletion runs after every successful save, including when oldCode is Nothing.
            Dim del As New PmNorm With {.Code = oldCode}
            del.Delete()

            Close()
        End If
    End Sub
End Class
