Friend Class ReservedFieldsControl
    Private _ObjType As ReservedFields.FieldObjType

    ''' <summary>
    ''' Set ObjType before the control loads, because the grid binds only here. Errors are shown to the user,
    ''' and can leave the grid empty.
    ''' </summary>
    Private Sub ReservedFieldsControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The combo source is set before the grid is bound, so FieldType ids show as names.
            ColType.DataSource = ReservedFields.FieldType.GetList
            ColType.ValueMember = "Id"
            ColType.DisplayMember = "Name"

            dgvReservedFields.DataSource = ReservedFields.Fields(_ObjType)

            dgvReservedFields.ReadOnly = Not SM.IsTestEnv
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, Me.Text, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    Public Property ObjType As ReservedFields.FieldObjType
        Get
            Return _ObjType
        End Get
        Set(value As ReservedFields.FieldObjType)
            _ObjType = value
        End Set
    End Property
End Class
