Imports System.Windows.Forms

''' <summary>
''' ControlBox is off, so the form has no close box and only code closes it.
''' </summary>
Public Class ProgressControlForm
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub CancelExecButton_Click(sender As Object, e As EventArgs) Handles CancelExecButton.Click

    End Sub

End Class
