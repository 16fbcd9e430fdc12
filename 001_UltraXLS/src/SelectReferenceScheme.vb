''' <summary>
''' Dialog that shows a bound list of schemes in a grid under a header naming the field, and lets
''' the user pick one. OK on a row with a positive id stores that id in SelectedSchemeId and closes
''' with DialogResult.OK; otherwise it just closes. On load each row gets an icon from its composite
''' and scheme class.
''' </summary>
Public Class SelectReferenceScheme
    Public SelectedSchemeId As Integer

    Public Sub New(ByVal fieldAlias As String, ByVal schemeList As System.ComponentModel.BindingList(Of XlsScheme))
        InitializeComponent()
        dgvScheme.AutoGenerateColumns = False
        lHeader.Text = String.Format(lHeader.Text, fieldAlias)
        dgvScheme.DataSource = schemeList
    End Sub

    Private Sub bCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCancel.Click
        Me.Close()
    End Sub

    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        If dgvScheme.CurrentRow Is Nothing Then
            Me.Close()
            Exit Sub
        End If
        SelectedSchemeId = dgvScheme.CurrentRow.Cells(colId.Name).Value
        ' Ids of zero or below count as no choice: the form closes without OK, though the field
        ' keeps that value.
        If SelectedSchemeId <= 0 Then
            Me.Close()
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub SelectReferenceScheme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        For Each row As DataGridViewRow In dgvScheme.Rows
            Select Case row.Cells(colCompositeClass.Name).Value
                Case "MD"
                    row.Cells(colMasterImage.Name).Value = My.Resources.Images.LinksSmall
                Case "TS"
                    row.Cells(colMasterImage.Name).Value = My.Resources.Images.CalendarSmall
            End Select
            ' Checked after the Select, so a Resource scheme gets this icon even when its
            ' composite class is MD or TS.
            If row.Cells(colSchemeClass.Name).Value = "Resource" Then row.Cells(colMasterImage.Name).Value = My.Resources.Images.Resource
        Next
    End Sub
End Class
