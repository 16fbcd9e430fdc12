''' <summary>
''' Form that hosts an STM_SGrid control and works either as an editor or, in read-only mode, as a
''' picker that returns an id. On load the read-only flag is passed to the grid and decides which
''' toolbar buttons show. Toolbar clicks are delegated to the grid. Picking a row closes the form
''' with DialogResult.OK, so the caller reads SelectedId after the dialog returns.
''' </summary>
Public Class STM_Reference
    ''' <summary>
    ''' Passes straight through to the grid, where -1 is treated as no selection by the select and
    ''' double-click handlers.
    ''' </summary>
    Public Property SelectedId As Integer
        Get
            Return (stmSGrid.SelectedId)
        End Get
        Set(value As Integer)
            stmSGrid.SelectedId = value
        End Set
    End Property

    Private _ReadOnly As Boolean = False
    ''' <summary>
    ''' Must be set before the form loads, because Load copies it to the grid and toolbar only once.
    ''' </summary>
    Public Property [ReadOnly] As Boolean
        Get
            Return (_ReadOnly)
        End Get
        Set(value As Boolean)
            _ReadOnly = value
        End Set
    End Property

    Private stmSGrid As New STM_SGrid

    Private Sub STM_Reference_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Non-admin users are always forced into read-only mode whatever the caller set, while
        ' admins keep the caller's value.
        If Not DBSynch.CurrUserIsAdmin() Then _ReadOnly = True
        stmSGrid.ReadOnly = _ReadOnly
        tlp.Controls.Add(stmSGrid, 0, 1)
        stmSGrid.Dock = DockStyle.Fill
        ' Attached here and removed in FormClosed, so each load adds exactly one handler.
        AddHandler stmSGrid.SGridSTM.DoubleClick, AddressOf dgvDoubleClick
        ' Select shows only in read-only mode, and the editing buttons show only otherwise.
        tsbSelect.Visible = _ReadOnly
        tsbAdd.Visible = Not _ReadOnly
        tsbAddChild.Visible = Not _ReadOnly
        tsbCopy.Visible = Not _ReadOnly
        tsbCut.Visible = Not _ReadOnly
        tsbDelete.Visible = Not _ReadOnly
        tsbEdit.Visible = Not _ReadOnly
        tsbPaste.Visible = Not _ReadOnly
    End Sub

    Private Sub STM_Reference_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        RemoveHandler stmSGrid.SGridSTM.DoubleClick, AddressOf dgvDoubleClick
    End Sub

    Private Sub dgvDoubleClick(sender As Object, e As EventArgs)
        ' In edit mode a double-click does nothing here, and with no row selected (-1) the form
        ' stays open.
        If _ReadOnly AndAlso SelectedId <> -1 Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub tsbSelect_Click(sender As Object, e As EventArgs) Handles tsbSelect.Click
        If SelectedId <> -1 Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub tsbAdd_Click(sender As Object, e As EventArgs) Handles tsbAdd.Click
        stmSGrid.Add()
    End Sub

    Private Sub tsbAddChild_Click(sender As Object, e As EventArgs) Handles tsbAddChild.Click
        stmSGrid.AddChild()
    End Sub

    Private Sub tsbEdit_Click(sender As Object, e As EventArgs) Handles tsbEdit.Click
        stmSGrid.Edit()
    End Sub

    Private Sub tsbDelete_Click(sender As Object, e As EventArgs) Handles tsbDelete.Click
        stmSGrid.Delete()
    End Sub

    Private Sub tsbRefresh_Click(sender As Object, e As EventArgs) Handles tsbRefresh.Click
        stmSGrid.RefreshGrid()
    End Sub

    Private Sub tsbCut_Click(sender As Object, e As EventArgs) Handles tsbCut.Click
        stmSGrid.Cut()
    End Sub

    Private Sub tsbCopy_Click(sender As Object, e As EventArgs) Handles tsbCopy.Click
        stmSGrid.Copy()
    End Sub

    Private Sub tsbPaste_Click(sender As Object, e As EventArgs) Handles tsbPaste.Click
        stmSGrid.Paste()
    End Sub


    ''' <summary>
    ''' Closes without setting DialogResult, so a caller waiting for OK gets no selection.
    ''' </summary>
    Private Sub CloseExit_Click(sender As Object, e As EventArgs) Handles CloseExit.Click
        Me.Close()
    End Sub


End Class
