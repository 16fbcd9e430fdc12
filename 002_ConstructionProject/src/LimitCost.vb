''' <summary>
''' Grid of limited costs of an estimate (kind, percent, amount). The edit forms bind
''' dgv_LimitCost to their LimitCost table; inside an ARPSEdit the cell being edited is committed
''' before the form saves.
''' </summary>
Public Class LimitCost
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents dgv_LimitCost As DataGridView
    Private WithEvents Form As ARPSEdit

    Public Sub New()
        MyBase.New()
        dgv_LimitCost = New DataGridView With {
            .Name = "dgv_LimitCost",
            .Dock = DockStyle.Fill,
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize}
        Controls.Add(dgv_LimitCost)
    End Sub

    Private Sub LimitCost_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Form = TryCast(Me.ParentForm, ARPSEdit)
    End Sub

    Private Sub FormSaving() Handles Form.evSave
        dgv_LimitCost.EndEdit()
    End Sub
End Class
