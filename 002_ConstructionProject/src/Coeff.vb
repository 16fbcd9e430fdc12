''' <summary>
''' Grid of coefficients whose type, applies-to and operator columns pick from shared Id/Name lists;
''' it commits any open cell edit when the hosting ARPSEdit form raises evSave.
''' </summary>
Public Class Coeff
    Private WithEvents Form As ARPSEdit
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        InitGrid()
        Form = Me.ParentForm
    End Sub

    Sub InitGrid()
        Me.CoeffType.DataSource = Smeta.ArpsCBList.Coeff.CoeffType.GetList
        Me.CoeffType.ValueMember = "Id"
        Me.CoeffType.DisplayMember = "Name"

        Me.CoeffApplyesTo.DataSource = Smeta.ArpsCBList.Coeff.CoeffApplyesTo.GetList
        Me.CoeffApplyesTo.ValueMember = "Id"
        Me.CoeffApplyesTo.DisplayMember = "Name"

        Me.CoeffOperator.DataSource = Smeta.ArpsCBList.Coeff.CoeffOperator.GetList
        Me.CoeffOperator.ValueMember = "Id"
        Me.CoeffOperator.DisplayMember = "Name"
    End Sub

    Private Sub Coeff_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' TryCast leaves Form as Nothing under any other host form, so evSave goes unhandled.
        Form = TryCast(Me.ParentForm, ARPSEdit)
    End Sub
    Private Sub FormClosing() Handles Form.evSave
        ' Commits the cell being edited so its value is saved.
        dgv_Coeff.EndEdit()
    End Sub
End Class
