' Shows the records from XlsLinks.GetList in a grid and loads the selected record into an embedded
' editor control. UpdateList and SetNewLink reload and rebind the list. CheckSelectLink runs on
' every grid selection change and passes the matching record to the editor. The editor calls back
' through three delegates wired in the constructor. The _isNeedRefresh flag stops editor loads
' while the grid is rebound, and _selectedRow holds the row last sent to the editor.
Imports System.ComponentModel

Public Class LinksManagerControl
    Private _linksList As BindingList(Of XlsLinks)
    ''' <summary>
    ''' A value of -1 means no row has been sent, so the next CheckSelectLink loads whatever row is
    ''' current.
    ''' </summary>
    Private _selectedRow As Integer = -1
    Private _isNeedRefresh As Boolean = True
    Public Sub New()
        InitializeComponent()
        Try
            dgvLinks.AutoGenerateColumns = False
            linksEditorControl.UpdateLinkList = New LinksEditorControl.DelegateUpdateLinkList(AddressOf UpdateList)
            linksEditorControl.RevertLink = New LinksEditorControl.DelegateRevertLink(AddressOf RevertLink)
            linksEditorControl.SetNewLink = New LinksEditorControl.DelegateSetNewLink(AddressOf SetNewLink)
            linksEditorControl.Visible = False
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub
    Public Sub Init()
        Try
            UpdateList()
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub
    Private Sub UpdateList()
        ' Rebinding raises SelectionChanged, and clearing the flag makes CheckSelectLink ignore
        ' those events until the current cell is placed.
        _isNeedRefresh = False
        _linksList = XlsLinks.GetList()
        dgvLinks.DataSource = _linksList
        ' The row index is clamped to the grid, so a remembered row 5 with 3 rows becomes 2, and
        ' an empty list gives -1 and sets no cell.
        Dim rowIndex As Integer = CType(IIf(_selectedRow >= 0, _selectedRow, 0), Integer)
        If rowIndex >= dgvLinks.Rows.Count Then
            rowIndex = dgvLinks.Rows.Count - 1
        End If
        If rowIndex >= 0 Then
            dgvLinks.CurrentCell = dgvLinks.Item(1, rowIndex)
        End If
        _isNeedRefresh = True
        CheckSelectLink()
        linksEditorControl.Visible = (rowIndex >= 0)
    End Sub
    Private Sub RevertLink()
        ' Resetting the index makes CheckSelectLink send the current row to the editor again, even
        ' if it is the same row.
        _selectedRow = -1
        CheckSelectLink()
    End Sub
    Private Sub SetNewLink()
        _isNeedRefresh = False
        _linksList = XlsLinks.GetList()
        dgvLinks.DataSource = _linksList
        ' After the reload, the first row becomes current.
        dgvLinks.CurrentCell = dgvLinks.Item(0, 0)
        _isNeedRefresh = True
        CheckSelectLink()
    End Sub
    Private Sub CheckSelectLink()
        linksEditorControl.Visible = (dgvLinks.RowCount > 0)
        ' Returns while rebinding, when no cell is current, or when the current row is already the
        ' one in the editor.
        If Not _isNeedRefresh OrElse dgvLinks.CurrentCell Is Nothing OrElse _selectedRow = dgvLinks.CurrentCell.RowIndex Then Return
        _selectedRow = dgvLinks.CurrentRow.Index
        Dim idLink As Integer = CInt(dgvLinks.CurrentRow.Cells(colId.Name).Value)
        ' Single requires exactly one listed record with this Id.
        Dim linksItem As XlsLinks = (From q As XlsLinks In _linksList Where q.Id = idLink).Single
        linksEditorControl.Init(linksItem)
    End Sub
    Private Sub dgvLinks_SelectionChanged(sender As Object, e As System.EventArgs) Handles dgvLinks.SelectionChanged
        CheckSelectLink()
    End Sub
    Private Sub tsb_Create_Click(sender As Object, e As System.EventArgs) Handles tsb_Create.Click
        If Not linksEditorControl.Visible Then
            linksEditorControl.Visible = True
        End If
        linksEditorControl.Init(Nothing)
    End Sub
    Private Sub tsb_Delete_Click(sender As Object, e As System.EventArgs) Handles tsb_Delete.Click
        Try
            If dgvLinks.CurrentCell Is Nothing Then
                Return
            End If
            Dim idLink As Integer = CInt(dgvLinks.CurrentRow.Cells(colId.Name).Value)
            Dim linksItem As XlsLinks = (From q As XlsLinks In _linksList Where q.Id = idLink).Single
            linksItem.Delete()
            ' Resetting the index forces the refreshed current row into the editor, even when its
            ' index is unchanged.
            _selectedRow = -1
            UpdateList()
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub
    Private Sub tsbRefresh_Click(sender As Object, e As System.EventArgs) Handles tsbRefresh.Click
        Try
            UpdateList()
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub
End Class
