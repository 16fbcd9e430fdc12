' Dialog for renaming one object record: loading reads the current name for SelectedObjectId into
' tbName, and OK writes tbName back through the same adapter before closing.
Imports System.Windows.Forms

Public Class TObjectEditor
    ''' <summary>
    ''' The default -1 makes the load handler skip the read, so set this before the form is shown.
    ''' </summary>
    Public Property SelectedObjectId As Integer = -1

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim ta As New dsSmetaSSTableAdapters.SPAdapter With {.Connection = UltraXLS.CommonMisc.db}
        ta.TObjects_Update(_SelectedObjectId, tbName.Text)

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub TObjectEditor_Load(sender As Object, e As EventArgs) Handles Me.Load

        If _SelectedObjectId >= 0 Then
            Dim ta As New dsSmetaSSTableAdapters.SPAdapter With {.Connection = UltraXLS.CommonMisc.db}

            ta.TObjects_Get(_SelectedObjectId, tbName.Text)
        End If

    End Sub

End Class
