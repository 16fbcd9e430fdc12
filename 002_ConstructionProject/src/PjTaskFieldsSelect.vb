''' <summary>
''' Shows a drop-down style picker over an owner and returns the chosen task field name in
''' selectedField. On load it picks local or global field settings from SM and binds a filtered copy
''' of PPInterop.PjTaskFields to dgvFields. The constructor used fixes the owner kind, which tells
''' PositionInOwningControl whether to place the form over a screen rectangle, a text box, or the
''' current value cell of an owning grid. That cell's bounds are caught by the grid's CellPainting
''' handler. Clicking a row hides the form with OK, while Escape or losing focus hides it with
''' Cancel, and each later Show places it again.
''' </summary>
Public Class PjTaskFieldsSelect
    Public selectedField As String = ""
    Private FS As SettingsTable
    Private owningRect As Rectangle = Me.DesktopBounds
    Private owningControlType As OwningControlTypes = OwningControlTypes.DesktopBounds
    Private owningTextBox As TextBox = Nothing
    Private WithEvents owningGrid As DataGridView = Nothing
    ''' <summary>
    ''' Starts as a 20-pixel-high strip at the grid origin until owningGrid_CellPainting paints the
    ''' current value cell and replaces it; Width is the form's width when the field is set up.
    ''' </summary>
    Private cellBounds As New Rectangle(0, 0, Width, 20)
    Private valueColumn As DataGridViewTextBoxColumn = Nothing
    Private buttonColumn As DataGridViewButtonColumn = Nothing
    Private Enum OwningControlTypes
        DesktopBounds
        TextBox
        DataGridView
    End Enum
    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs)
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs)
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub dgvFields_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvFields.CellClick
        ' Reads the FieldName column of the current row, so the whole row acts as one choice;
        ' selectedField is set before Hide so the caller can read it.
        selectedField = dgvFields.CurrentRow.Cells(Me.FieldName.Index).Value
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub PjTaskFieldsSelect_Load(sender As Object, e As EventArgs) Handles Me.Load
        PositionInOwningControl()
        ' A non-empty active project settings name selects the local settings; otherwise the
        ' global ones apply.
        If SM.ActiveProjectFieldSettings <> "" Then
            FS = SM.LocalFieldSettings
        Else
            FS = SM.GlobalFieldSettings
        End If
        UpdateFieldNames()
    End Sub

    Public Sub UpdateFieldNames()
        If FS IsNot Nothing Then
            ' A copy is used so that adding DisplayName does not change the shared PjTaskFields
            ' table.
            dvFieldName.Table = PPInterop.PjTaskFields.Copy
            Dim FName As String = IIf(SM.Language = "EN", "Name", "LocalName")
            dvFieldName.Table.Columns.Add("DisplayName", Type.GetType("System.String"))
            For Each fld As DataRow In dvFieldName.Table.Rows
                ' The settings are looked up by primary key with the field's Name; fields that
                ' have no settings row keep DisplayName unset.
                Dim rowFieldSettings As DataRow = FS.Rows.Find(fld("Name").ToString)
                If rowFieldSettings IsNot Nothing Then
                    Dim FA As String = rowFieldSettings("FieldAlias")
                    If FA <> String.Empty Then
                        ' For example, alias "Zone" for a field whose chosen name column holds
                        ' "Text1" shows "Zone (Text1)".
                        fld("DisplayName") = FA + " (" + fld(FName) + ")"
                    Else
                        fld("DisplayName") = fld(FName)
                    End If
                End If
            Next
            ' Only read/write Number, Cost and Text fields that got a display name are listed.
            dvFieldName.RowFilter = "(Type='Number' or Type='Cost' or Type='Text') and Access='R/W' and DisplayName <>''"
            ' Bound again: Mono's grid keeps the columns of the view's former table and shows blank rows.
            dgvFields.DataSource = Nothing
            dgvFields.DataSource = dvFieldName
        End If
    End Sub
    Public Sub New(owningRect As Rectangle)
        InitializeComponent()
        owningControlType = OwningControlTypes.DesktopBounds
        Me.owningRect = owningRect
    End Sub
    Public Sub New(owningGrid As DataGridView, valueColumn As DataGridViewTextBoxColumn, buttonColumn As DataGridViewButtonColumn)
        InitializeComponent()
        owningControlType = OwningControlTypes.DataGridView
        Me.owningGrid = owningGrid
        Me.valueColumn = valueColumn
        Me.buttonColumn = buttonColumn
    End Sub
    Private Sub New(owningTextBox As TextBox)
        InitializeComponent()
        owningControlType = OwningControlTypes.TextBox
        Me.owningTextBox = owningTextBox
    End Sub
    Private Sub PositionInOwningTextBox()
        If owningTextBox IsNot Nothing Then
            owningRect = owningTextBox.RectangleToScreen(owningTextBox.ClientRectangle)
        End If
    End Sub
    Private Sub PositionInOwningGrid()

        If owningGrid IsNot Nothing Then
            ' The cell bounds are in grid client coordinates, so they are converted to screen
            ' coordinates before the form is moved there.
            owningRect = owningGrid.RectangleToScreen(cellBounds)
            PositionInOwningRect()
        End If
    End Sub
    Private Sub PositionInOwningRect()
        Left = owningRect.Left
        Top = owningRect.Top
        Width = owningRect.Width
        ' Setting the row height to the owner's height makes each listed row line up with the cell
        ' or box it covers.
        dgvFields.RowTemplate.Height = owningRect.Height
    End Sub
    Private Sub PositionInOwningControl()
        Select Case owningControlType
            Case OwningControlTypes.TextBox
                PositionInOwningTextBox()
            Case OwningControlTypes.DataGridView
                PositionInOwningGrid()
            Case Else
                PositionInOwningRect()
        End Select
        If owningGrid IsNot Nothing Then
            PositionInOwningGrid()
        End If
    End Sub

    Private Sub owningGrid_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles owningGrid.CellPainting
        If owningGrid.CurrentRow IsNot Nothing Then
            ' Only the current row's value cell is recorded, and it is widened by the button
            ' column's width so the picker covers the value and its button.
            If (e.RowIndex = owningGrid.CurrentRow.Index And e.ColumnIndex = valueColumn.Index) Then
                cellBounds = e.CellBounds
                cellBounds.Width += buttonColumn.Width
            End If
        End If

    End Sub
    Private Sub PjTaskFieldsSelect_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Clicking anywhere outside the picker closes it as a cancel, as a drop-down would.
    ''' </summary>
    Private Sub PjTaskFieldsSelect_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

    Private Sub PjTaskFieldsSelect_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then
            ' The owner may have moved or scrolled since the last showing, so the form is placed
            ' again each time it becomes visible.
            PositionInOwningControl()
        End If
    End Sub
End Class
