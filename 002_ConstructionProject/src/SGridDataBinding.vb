' Binds a DataTable to a hierarchical WinGrid. SGridBindingRow wraps one DataRow, reading and
' writing cells through the column's DataPropertyName, and paints itself yellow when its Mark
' column is True. SGridDataBinding.Create picks the key type from the Id column and returns a
' TSGridDataBinding of that type. The caller then runs CreateColumns and FillData, which nest each
' row under the row whose Id equals its ParentId. A map from Id to grid row serves lookup,
' selection by Id, moves, deletes and the marking of filter results.
Imports WinFrame.WinGrid
Imports Microsoft.ProjectServer.Client
Public Class SGridBindingRow
    Inherits WinFrame.WinGrid.GridRow
    ''' <summary>
    ''' Name of the marker column after CreateColumns strips the "$-1" suffix it is added with.
    ''' </summary>
    Public Const cn_Mark As String = "Mark"
    Private dr As DataRow
    Public Sub New(ByVal dr As DataRow)
        Me.dr = dr
    End Sub

    Public ReadOnly Property Row As DataRow
        Get
            Return dr
        End Get
    End Property

    Public Overrides Function GetCellValue(column As WinFrame.WinGrid.GridColumn) As Object
        Return dr(column.DataPropertyName)
    End Function

    Public Overrides Sub SetCellValue(column As WinFrame.WinGrid.GridColumn, value As Object)
        dr(column.DataPropertyName) = value
    End Sub

    Protected Overrides Sub DrawRowBackground(context As Rendering.RenderingContext)
        MyBase.DrawRowBackground(context)
        If Not [Selected] Then
            Dim bMark As Boolean = False
            ' DBNull, as in rows MarkFiltered has never touched, counts as unmarked.
            If Not IsDBNull(dr(cn_Mark)) Then bMark = dr(cn_Mark)
            If bMark Then
                Using brush As New System.Drawing.SolidBrush(System.Drawing.Color.Yellow)
                    context.Graphics.FillRectangle(brush, Bounds)
                End Using
            End If
        End If
    End Sub

End Class


Public MustInherit Class SGridDataBinding

    Protected sgrid As WinFrame.WinGrid.WinGrid
    Protected table As DataTable
    Public view As DataView

    Protected Const cn_Id As String = "Id"
    Protected Const cn_ParentId As String = "ParentId"
    ''' <summary>
    ''' A column whose caption is exactly this text becomes the grid's PrimaryColumn.
    ''' </summary>
    Protected Const cn_Main As String = "Наименование"

    ''' <summary>
    ''' Accepts the Id column under its plain or suffixed name, and one of the two must exist. An
    ''' existing primary key is kept; otherwise Id becomes the key, which keeps Ids unique for the
    ''' key map. The key type sets the "no parent" value: -1, Guid.Empty or empty text.
    ''' </summary>
    Public Shared Function Create(ByVal sgrid As WinFrame.WinGrid.WinGrid, ByVal table As DataTable) As SGridDataBinding
        Dim dcTask As DataColumn = table.Columns(cn_Id)
        If dcTask Is Nothing Then dcTask = table.Columns("Id$-1")
        If table.PrimaryKey Is Nothing OrElse table.PrimaryKey.Length = 0 Then
            table.PrimaryKey = New DataColumn() {dcTask}
        End If
        Dim t As Type = dcTask.DataType
        If t Is GetType(Integer) Then
            Return New TSGridDataBinding(Of Integer)(sgrid, table, -1)
        ElseIf t Is GetType(Guid) Then
            Return New TSGridDataBinding(Of Guid)(sgrid, table, Guid.Empty)
        Else
            Return New TSGridDataBinding(Of String)(sgrid, table, String.Empty)
        End If
    End Function

    Public MustOverride Sub CreateColumns()

    Public MustOverride Sub FillData()

    Public MustOverride Function NewRow() As DataRow

    Public MustOverride Function AddRow(ByVal dr As DataRow) As SGridBindingRow


    Public MustOverride Sub DeleteRow(ByVal br As SGridBindingRow)

    Public MustOverride Sub Move(ByVal br As SGridBindingRow, ByVal pr As SGridBindingRow)

    Public MustOverride Function GetGridRow(ByVal dr As DataRow) As SGridBindingRow

    Public MustOverride Function FindGridRow(ByVal key As Object) As SGridBindingRow

    ''' <summary>
    ''' Clears Mark on every row that is not deleted, since a deleted row's values cannot be read.
    ''' Rows of the filtered view are marked, revealed and scrolled to only when there are 10 or
    ''' fewer; with 11 or more matches none stays marked.
    ''' </summary>
    Public Sub MarkFiltered()
        For Each dr As DataRow In table.Rows
            If dr.RowState <> DataRowState.Deleted Then dr(SGridBindingRow.cn_Mark) = False
        Next
        If view.Count <= 10 Then
            For Each drv As DataRowView In view
                Dim dr As DataRow = drv.Row
                dr(SGridBindingRow.cn_Mark) = True
                Dim sgr As SGridBindingRow = GetGridRow(dr)
                Me.GoToRow(sgr)
            Next
        End If
        Me.sgrid.Refresh()
    End Sub

    Private Sub GoToRow(ByVal sgr As SGridBindingRow)
        Dim gp As GridRow = sgr.ParentRow
        ' Every ancestor up to the top level is expanded.
        While gp IsNot Nothing
            gp.Expanded = True
            gp = gp.ParentRow
        End While
        Me.sgrid.ScrollElementIntoView(sgr)
    End Sub

    ''' <summary>
    ''' Reads the Id only when exactly one element is selected. Setting an Id that is not in the map
    ''' does nothing; otherwise the row is revealed and selected.
    ''' </summary>
    Public Property SelectedId As Object
        Get
            If Me.sgrid.SelectedElements.Count = 1 Then
                Dim sgr As SGridBindingRow = Me.sgrid.SelectedElements(0)
                If sgr IsNot Nothing Then
                    Return sgr.Row(cn_Id)
                End If
            End If
            Return Nothing
        End Get
        Set(ByVal value As Object)
            Dim sgr As SGridBindingRow = Me.FindGridRow(value)
            If sgr IsNot Nothing Then
                Me.GoToRow(sgr)
                Me.sgrid.SelectRow(sgr)
            End If
        End Set
    End Property

    Public ReadOnly Property SelectedBindingRow As SGridBindingRow
        Get
            If Me.sgrid.SelectedElements.Count = 1 Then
                Return Me.sgrid.SelectedElements(0)
            End If
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property SelectedDataRow As DataRow
        Get
            Dim sgr As SGridBindingRow = Me.SelectedBindingRow
            If sgr IsNot Nothing Then
                Return sgr.Row
            End If
            Return Nothing
        End Get
    End Property


End Class

Public Class TSGridDataBinding(Of T)
    Inherits SGridDataBinding
    Private TEmptyValue As T
    ''' <summary>
    ''' Holds every bound row by its Id; parent resolution, lookups and deletion all go through this
    ''' map.
    ''' </summary>
    Private sGridRowsByKeys As New Generic.Dictionary(Of T, SGridBindingRow)
    Public Sub New(ByVal sgrid As WinFrame.WinGrid.WinGrid, ByVal table As DataTable, ByVal TEmptyValue As T)
        Me.sgrid = sgrid
        Me.table = table
        ' The view covers the whole table, and its filter, set by callers through this public
        ' field, decides what MarkFiltered marks.
        view = New DataView(table)
        Me.TEmptyValue = TEmptyValue
    End Sub

    ''' <summary>
    ''' A positive minimum width gives a fixed width, 0 gives auto size, and a negative value hides
    ''' the column. The added "Mark$-1" column, whose caption defaults to its name, therefore
    ''' becomes the hidden column "Mark". Names lose their "$" suffix so DataPropertyName matches
    ''' the renamed DataColumn.
    ''' </summary>
    Public Overrides Sub CreateColumns()
        table.Columns.Add(New DataColumn("Mark$-1", GetType(Boolean)))
        For Each col As DataColumn In table.Columns
            Dim pcol = GetColumProps(col)
            col.ColumnName = col.ColumnName.Split(New [Char]() {"$"c})(0)
            Dim gcol As New GridColumn(pcol.Caption)
            gcol.DataPropertyName = col.ColumnName
            If pcol.MinWidth > 0 Then
                gcol.Width = pcol.MinWidth
            ElseIf pcol.MinWidth = 0 Then
                gcol.AutoSize = ColumnAutoSizeMode.Auto
            Else
                gcol.Visible = False
            End If
            sgrid.Columns.Add(gcol)
            If pcol.Caption = cn_Main Then
                sgrid.PrimaryColumn = gcol
            End If
        Next
    End Sub

    ''' <summary>
    ''' Only the text after the first "$" of Caption$min%percent:format is parsed. For
    ''' "Cost$80%20:N2" the result is MinWidth 80, PercentWidth 20 and Format "N2". Non-numeric
    ''' widths become 0, and a caption without "$" gives MinWidth 0, which means auto size.
    ''' </summary>
    Private Shared Function GetColumProps(col As DataColumn) As UniversalGridColumn
        If col.Caption.Contains("$") Then
            Dim parts() As String = col.Caption.Split(New [Char]() {"$"c})
            col.Caption = parts(0)
            If col.ColumnName.Contains("$") Then col.ColumnName = col.ColumnName.Split(New [Char]() {"$"c})(0)
            Dim param As String = parts(1)
            Dim min As String = String.Empty
            Dim percent As String = String.Empty
            Dim format As String = String.Empty
            Dim SeparatorsArray As Char() = New [Char]() {"$"c, "%"c, ":"c}
            min = param.Split(SeparatorsArray)(0)
            If param.Contains("%") Then percent = param.Split(New Char() {"%"c})(1).Split(SeparatorsArray)(0)
            If param.Contains(":") Then format = param.Split(New Char() {":"c})(1).Split(SeparatorsArray)(0)
            Dim nmin As Integer = 0
            Dim npercent As Integer = 0
            If IsNumeric(min) Then nmin = CInt(min)
            If IsNumeric(percent) Then npercent = CInt(percent)
            Return New UniversalGridColumn() With {.Name = col.ColumnName, .Caption = col.Caption, .MinWidth = nmin, .PercentWidth = npercent, .Format = format}
        Else
            Return New UniversalGridColumn() With {.Name = col.ColumnName, .Caption = col.Caption, .MinWidth = 0, .PercentWidth = 0}
        End If
    End Function

    ''' <summary>
    ''' Every row is registered before any is attached, so a child that comes before its parent in
    ''' the table still finds the parent's grid row.
    ''' </summary>
    Public Overrides Sub FillData()
        For Each dr As DataRow In table.Rows
            _AddDataRow(dr)
        Next
        For Each sgr As SGridBindingRow In sGridRowsByKeys.Values()
            _AddGridRow(sgr)
        Next
    End Sub

    Private Function _AddDataRow(ByVal dr As DataRow) As SGridBindingRow
        Dim br As New SGridBindingRow(dr)
        ' Dictionary.Add throws on a repeated Id.
        sGridRowsByKeys.Add(dr(cn_Id), br)
        Return br
    End Function

    ''' <summary>
    ''' A DBNull or empty ParentId, or one matching no registered row, puts the row at top level;
    ''' with Integer keys, ParentId 5 with no row 5 lands at the root. An exception while attaching
    ''' is caught and leaves the row out of the grid.
    ''' </summary>
    Private Sub _AddGridRow(ByVal gr As SGridBindingRow)
        Try
            Dim key As T = TEmptyValue
            If Not IsDBNull(gr.Row(cn_ParentId)) Then key = gr.Row(cn_ParentId)
            If Me.TEmptyValue.Equals(key) OrElse Not sGridRowsByKeys.ContainsKey(key) Then
                sgrid.Rows.Add(gr)
            Else
                sGridRowsByKeys(key).NestedRows.Add(gr)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Function GetGridRowByKey(ByVal key As Object) As SGridBindingRow
        If sGridRowsByKeys.ContainsKey(key) Then
            Return sGridRowsByKeys(key)
        Else
            Return Nothing
        End If
    End Function

    Public Overrides Function GetGridRow(ByVal dr As DataRow) As SGridBindingRow
        Return GetGridRowByKey(dr(cn_Id))
    End Function

    Public Overrides Function NewRow() As DataRow
        Return table.NewRow()
    End Function

    ''' <summary>
    ''' Does not add the row to the table. Placement reads ParentId, so set it first; DBNull gives a
    ''' top-level row.
    ''' </summary>
    Public Overrides Function AddRow(ByVal dr As DataRow) As SGridBindingRow
        Dim br As SGridBindingRow = _AddDataRow(dr)
        _AddGridRow(br)
        Return br
    End Function

    ''' <summary>
    ''' The key is read before Delete because a deleted row's values are no longer readable.
    ''' Children are copied to a list first because each recursive call removes a child from this
    ''' row's NestedRows.
    ''' </summary>
    Public Overrides Sub DeleteRow(ByVal br As SGridBindingRow)
        br.Remove()
        Dim dr As DataRow = br.Row
        Dim key As T = CType(dr(cn_Id), T)
        sGridRowsByKeys.Remove(key)
        dr.Delete()
        Dim children As New Generic.List(Of SGridBindingRow)
        For Each br1 As SGridBindingRow In br.NestedRows
            children.Add(br1)
        Next
        For Each br1 As SGridBindingRow In children
            DeleteRow(br1)
        Next
    End Sub

    ''' <summary>
    ''' Nothing, or the row itself, moves it to top level with the empty key as ParentId. Otherwise
    ''' the row nests under pr and takes pr's Id, keeping the DataRow and the grid in step.
    ''' </summary>
    Public Overrides Sub Move(ByVal br As SGridBindingRow, ByVal pr As SGridBindingRow)
        br.Remove()
        If pr Is br Or pr Is Nothing Then
            sgrid.Rows.Add(br)
            br.Row(cn_ParentId) = TEmptyValue
        Else
            pr.NestedRows.Add(br)
            br.Row(cn_ParentId) = pr.Row(cn_Id)
        End If
    End Sub

    Public Overrides Function FindGridRow(ByVal key As Object) As SGridBindingRow
        Return GetGridRowByKey(key)
    End Function

End Class
