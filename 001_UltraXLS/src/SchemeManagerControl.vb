' Manages a list of Excel schemes: a grid on the left and, on the right, one editor panel chosen
' by the selected scheme's class. UpdateList reloads the schemes into the grid and restores the
' selection. CheckSelectScheme then loads the selected scheme into the matching editor, which it
' creates on first use. The editors call back through delegates to reload the list, force a reload
' of the current scheme, or name a newly saved scheme so the next reload selects its row.
' _selectedRow and _isNeedRefresh decide when a selection change should actually reload an editor.
Imports System.ComponentModel
Imports TP.Lib.Forms

Partial Public Class SchemeManagerControl
    ''' <summary>
    ''' Placeholder shown in the editor panel when the grid has no rows.
    ''' </summary>
    Private ReadOnly _emptyControl As New UserControl()
    Private _schemeEditorControl As SchemeEditorControl
    Private _schemeEditorMdControl As SchemeEditorMdControl

    Private _schemeList As New BindingList(Of XlsScheme)()
    ''' <summary>
    ''' Index of the row whose scheme is loaded in an editor; -1 forces the next CheckSelectScheme
    ''' to reload whatever row is current.
    ''' </summary>
    Private _selectedRow As Integer = -1
    ''' <summary>
    ''' While False, selection changes caused by rebinding do not load an editor.
    ''' </summary>
    Private _isNeedRefresh As Boolean = True
    ''' <summary>
    ''' Name of a just-saved scheme; the next UpdateList selects its row instead of the remembered
    ''' index.
    ''' </summary>
    Private _newSchemeName As String

    Public Class SelectedType
        Public Id As Integer
        Public ClassName As String
    End Class

#Region " Init & Load"

    Private Sub SchemeManagerControl_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        dgvScheme.AutoGenerateColumns = False
        scScheme.Panel2.Controls.Add(_emptyControl)
        UpdateList()
    End Sub

    Private Sub UpdateList()
        ' Refresh is switched off while the DataSource and CurrentCell change, so the
        ' SelectionChanged events they raise do not open an editor halfway through rebinding.
        _schemeList = XlsScheme.GetList()
        _isNeedRefresh = False
        dgvScheme.DataSource = _schemeList
        ' Falls back to row 0 when nothing is remembered. An index past the last row becomes the
        ' last row: with 3 rows, a remembered row 3 or 5 becomes 2, and an empty grid gives -1,
        ' so no cell is selected.
        Dim namedRow As Integer = CInt(IIf(_selectedRow >= 0, _selectedRow, 0))

        If namedRow >= dgvScheme.Rows.Count Then
            namedRow = dgvScheme.Rows.Count - 1
        End If

        If Not String.IsNullOrEmpty(_newSchemeName) Then
            For Each lvi As DataGridViewRow In dgvScheme.Rows

                ' A name match wins over the remembered index. Resetting _selectedRow makes
                ' CheckSelectScheme load the new row's scheme even if its index equals the old
                ' one.
                If lvi.Cells(colSchemeName.Name).Value = _newSchemeName Then
                    namedRow = lvi.Index
                    _selectedRow = -1
                    _newSchemeName = ""
                    Exit For
                End If
            Next
        End If

        If namedRow >= 0 Then
            dgvScheme.CurrentCell = dgvScheme(colSchemeName.Name, namedRow)
        End If
        ' Refresh is switched back on before one explicit check, so the editor is updated once,
        ' after rebinding.
        _isNeedRefresh = True
        CheckSelectScheme()
    End Sub

    Private Sub RevertScheme()
        ' Forgetting the row makes CheckSelectScheme reload the current scheme into its editor,
        ' replacing what the editor showed.
        _selectedRow = -1
        CheckSelectScheme()
    End Sub

    Private Sub SetSchemeNewName(ByVal newSchemeName As String)
        _newSchemeName = newSchemeName
    End Sub

#End Region

#Region "Toolstrip"

    Private Sub tsbCreate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbCreate.Click
        If _schemeEditorControl Is Nothing Then
            InitSchemeEditor()
        End If
        If Not _schemeEditorControl.Visible Then
            _schemeEditorControl.Visible = True
        End If
        ' Init with Nothing prepares the editor for a new scheme rather than an existing one.
        _schemeEditorControl.Init(Nothing)
        SelectControl(_schemeEditorControl)
    End Sub

    Private Sub tsbEdit_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub tsbDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbDelete.Click
        ' Only Yes and No are offered, so any answer other than No goes ahead with the delete.
        If Not dgvScheme.CurrentRow Is Nothing _
            AndAlso MessageBox.Show(String.Format(My.Resources.Warning.DeleteConfirm, "представление"),
                My.Resources.Strings.ProjectName,
                MessageBoxButtons.YesNo,
                MessageBoxIcon.Exclamation) <> DialogResult.No Then
            Dim curentSchemeId = dgvScheme.CurrentRow.Cells(colId.Name).Value
            ' Single throws unless exactly one loaded scheme has the row's Id.
            Dim curentScheme As XlsScheme = _schemeList.Single(Function(ss) ss.Id = curentSchemeId)
            ' An MD composite's child is deleted before the scheme itself.
            If curentScheme.CompositeClass = "MD" Then
                curentScheme.GetChild().Delete()
            End If
            ' The list is reloaded only when Delete reports success. _selectedRow is cleared so
            ' the editor reloads whatever row ends up current.
            If curentScheme.Delete() Then
                _selectedRow = -1
                UpdateList()
            End If
        End If
    End Sub

    Private Function GetSelectedScheme() As XlsScheme
        ' Returns Nothing when no row is current; otherwise the scheme is matched by the Id cell.
        If dgvScheme.CurrentRow Is Nothing Then
            Return Nothing
        End If
        Dim currentTableId = dgvScheme.CurrentRow.Cells(colId.Name).Value
        Return _schemeList.Single(Function(ss) ss.Id = currentTableId)
    End Function

#End Region

#Region "grid"
    Private Sub dgvScheme_RowsAdded(ByVal sender As Object, ByVal e As DataGridViewRowsAddedEventArgs) Handles dgvScheme.RowsAdded
        ' e.RowCount is the size of this batch of added rows. With 5 schemes, a batch of 5 or 4
        ' restyles every row, while a single added row does not. The icon comes from
        ' CompositeClass: MD gets links and TS gets calendar. A SchemeClass of Resource is checked
        ' afterwards, so its icon replaces either one.
        If e.RowCount + 1 = _schemeList.Count Or e.RowCount = _schemeList.Count Then
            For Each dr As DataGridViewRow In dgvScheme.Rows
                Select Case dr.Cells(colCompositeClass.Name).Value
                    Case "MD"
                        dr.Cells(colMasterImage.Name).Value = My.Resources.Images.LinksSmall
                    Case "TS"
                        dr.Cells(colMasterImage.Name).Value = My.Resources.Images.CalendarSmall
                End Select
                If (dr.Cells(colSchemeClass.Name).Value = "Resource") Then
                    dr.Cells(colMasterImage.Name).Value = My.Resources.Images.Resource
                End If
            Next
        End If
    End Sub
#End Region

    Private Sub dgvScheme_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dgvScheme.SelectionChanged
        CheckSelectScheme()
    End Sub

    Private Sub CheckSelectScheme()
        If (dgvScheme.RowCount = 0) Then
            SelectControl(_emptyControl)
        End If

        ' The editor is reloaded only when refresh is on, a row is current, and that row differs
        ' from the one already loaded. Reselecting the same row keeps edits in progress.
        If _isNeedRefresh AndAlso dgvScheme.CurrentRow IsNot Nothing AndAlso _selectedRow <> dgvScheme.CurrentCell.RowIndex Then
            Dim currentSchemeId = dgvScheme.CurrentRow.Cells(colId.Name).Value
            Dim currentScheme As XlsScheme = _schemeList.Single(Function(ss) ss.Id = currentSchemeId)
            _selectedRow = dgvScheme.CurrentRow.Index
            ' Master schemes go to the MD editor, and View and Resource schemes go to the plain
            ' editor. Any other class leaves the panel unchanged.
            Select Case currentScheme.SchemeClass
                Case "Master"
                    If _schemeEditorMdControl Is Nothing Then
                        InitSchemeEditorMd()
                    End If
                    _schemeEditorMdControl.Init(currentScheme)
                    SelectControl(_schemeEditorMdControl)
                Case "View", "Resource"
                    If _schemeEditorControl Is Nothing Then
                        InitSchemeEditor()
                    End If
                    _schemeEditorControl.Init(currentScheme)
                    SelectControl(_schemeEditorControl)
            End Select
        End If
    End Sub

    Private Sub SelectControl(ByVal control As UserControl)
        ' Every child of the panel is treated as a UserControl. Visibility is matched by Name, so
        ' only a child whose Name equals the target's stays visible.
        For Each c As UserControl In scScheme.Panel2.Controls
            c.Visible = (c.Name = control.Name)
        Next
    End Sub

    ''' <summary>
    ''' Created once, on first need, then reused. Adding it to the panel is what lets SelectControl
    ''' show or hide it.
    ''' </summary>
    Private Sub InitSchemeEditor()
        _schemeEditorControl = New SchemeEditorControl()
        _schemeEditorControl.Dock = DockStyle.Fill
        ' These delegates let the editor drive the manager: reload the list, force a reload of the
        ' current scheme, and record a saved scheme's name.
        _schemeEditorControl.UpdateSchemeList = New SchemeEditorControl.DelegateUpdateSchemeList(AddressOf UpdateList)
        _schemeEditorControl.RevertScheme = New SchemeEditorControl.DelegateRevertScheme(AddressOf RevertScheme)
        _schemeEditorControl.SetSchemeNewName = New SchemeEditorControl.DelegateSetSchemeNewName(AddressOf SetSchemeNewName)

        scScheme.Panel2.Controls.Add(_schemeEditorControl)
    End Sub

    Private Sub InitSchemeEditorMd()
        _schemeEditorMdControl = New SchemeEditorMdControl()
        _schemeEditorMdControl.Dock = DockStyle.Fill
        _schemeEditorMdControl.UpdateSchemeList = New SchemeEditorMdControl.DelegateUpdateSchemeList(AddressOf UpdateList)
        _schemeEditorMdControl.RevertScheme = New SchemeEditorMdControl.DelegateRevertScheme(AddressOf RevertScheme)
        _schemeEditorMdControl.SetSchemeNewName = New SchemeEditorMdControl.DelegateSetSchemeNewName(AddressOf SetSchemeNewName)

        scScheme.Panel2.Controls.Add(_schemeEditorMdControl)
    End Sub

    Private Sub tsbCreateMD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbCreateMD.Click
        ' A master-detail scheme needs at least one Master metadata table, so creation stops with
        ' a warning when there are none.
        If XlsMetadataTable.GetList(TableTypeEnum.Master, 0).Count = 0 Then
            MessageBox.Show(My.Resources.Warning.SchemeEditorMD_NotLinksTable,
               My.Resources.Strings.ProjectName,
               MessageBoxButtons.OK,
               MessageBoxIcon.Exclamation)

            Return
        End If

        If _schemeEditorMdControl Is Nothing Then
            InitSchemeEditorMd()
        End If
        _schemeEditorMdControl.Init(Nothing)
        SelectControl(_schemeEditorMdControl)
    End Sub


End Class
