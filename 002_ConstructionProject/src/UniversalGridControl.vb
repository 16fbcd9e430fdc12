''' <summary>
''' Loads rows from a stored procedure name or a SqlCommand, passing the search box text, and shows
''' them in a DataGridView. The parameterless RefreshGrid remembers the code of the current row,
''' calls the overridable RefreshGrid(SearchStr, DataSource) to fetch a table, then FormatGrid binds
''' it, applies widths, captions and formats encoded after "$" in column captions, and raises
''' FormatGridEnd. After binding, dgv_DataBindingComplete rebuilds the map from code to first
''' visible cell, reselects the remembered code and colours rows from BackColor, FontColor and
''' FontStyle columns. ParentChildHierarchy can hook FormatGridEnd and cell clicks to collapse
''' outline rows. The parent form's key events are routed so arrows reach the grid and typed
''' characters reach the search box.
''' </summary>
Public Class UniversalGridControl
    Inherits UserControl

    Public Enum CurrentSelectionSource
        User
        Code
    End Enum
    ''' <summary>
    ''' When set, this procedure name takes priority over _cmd in RefreshGrid.
    ''' </summary>
    Private _spName As String
    Private _spParams As KeyValuePair(Of String, String)()
    ''' <summary>
    ''' Used only when _spName is empty; a SearchStr parameter is added to it on the first refresh
    ''' and updated on each later one.
    ''' </summary>
    Private _cmd As SqlClient.SqlCommand
    ''' <summary>
    ''' Code to reselect after each rebinding; dgv_DataBindingComplete compares it with every row's
    ''' CodeField value.
    ''' </summary>
    Public SelectedCode As String
    ''' <summary>
    ''' Column whose value identifies a row; it is the key for selection, reselection and
    ''' FirstVisibleCellsByKey.
    ''' </summary>
    Public CodeField As String

#Region "Events"
    Public Event SelectionChanged()
    ''' <summary>
    ''' Maps each row's CodeField value to its cell in column FirstVisibleColId, so the current cell
    ''' can be moved to a visible cell; only the first row per duplicate key is stored, and the map
    ''' is rebuilt on every binding.
    ''' </summary>
    Private FirstVisibleCellsByKey As New Generic.Dictionary(Of Object, DataGridViewCell)
    ''' <summary>
    ''' Index of the first visible column that has a header entry; -1 until FormatGrid finds one,
    ''' then kept for later refreshes.
    ''' </summary>
    Private FirstVisibleColId As Integer = -1
    ''' <summary>
    ''' Возникает после форматирования грида перед обновлением
    ''' </summary>
    Public Event FormatGridStart()

    ''' <summary>
    ''' Возникает после форматирования грида после обновления
    ''' </summary>
    Public Event FormatGridEnd()

#End Region

#Region "Parent-child"
    Private ParentChild As ParentChildHierarchy
    ''' <summary>
    ''' Shows a flat table as a collapsible outline by setting a Visible column and filtering the
    ''' view on it, never removing rows. Besides the outline code and name columns given to the
    ''' constructor, the table must have Visible, Collapsed, Disabled, Summary and OutlineLevel
    ''' columns.
    ''' </summary>
    Class ParentChildHierarchy
        Private UniversalGridColumn_OutlineCode As String
        Private UniversalGridColumn_Name As String

        ''' <summary>
        ''' Declared WithEvents so the Handles clauses bind to this control's FormatGridEnd and to
        ''' its grid's CellClick.
        ''' </summary>
        Private WithEvents ugc As UniversalGridControl
        Private WithEvents dgv As DataGridView
        ''' <summary>
        ''' Table captured by the last SetHierarchy; SetRowChildrenVisibility filters it.
        ''' </summary>
        Private tbl As DataTable
        Sub New(ugc As UniversalGridControl, OutlineCode As String, Name As String)
            UniversalGridColumn_OutlineCode = OutlineCode
            UniversalGridColumn_Name = Name
            Me.ugc = ugc
            dgv = ugc.dgv
        End Sub

        ''' <summary>
        ''' Runs after each FormatGrid. Visible, Collapsed and the name column are made writable
        ''' because the click handler changes them, the view is sorted by outline code so children
        ''' follow their parent, and hidden or disabled rows are filtered out.
        ''' </summary>
        Private Sub SetHierarchy() Handles ugc.FormatGridEnd
            Dim oDataSource = dgv.DataSource
            Dim dt As DataTable = Nothing
            If TypeOf oDataSource Is DataTable Then
                dt = DirectCast(oDataSource, DataTable)
            Else
                If TypeOf oDataSource Is DataView Then
                    dt = DirectCast(oDataSource, DataView).Table
                End If
            End If
            If String.IsNullOrEmpty(dt.TableName) Then
                dt.TableName = "UGT"
            End If
            dt.Columns("Visible").ReadOnly = False
            dt.Columns("Collapsed").ReadOnly = False
            dt.Columns(UniversalGridColumn_Name).ReadOnly = False
            dt.DefaultView.Sort = UniversalGridColumn_OutlineCode 'Здесь если ставить временную таблицу, а DefaultView.Sort = UniversalGridSysColumns.OutlineCode, то перестает работать .Sort 
            dt.DefaultView.RowFilter = "Visible=1 and Disabled=0"

            tbl = dt
        End Sub

        ''' <summary>
        ''' Clicking the name cell of a Summary row toggles it. Example: name "+ Walls" with
        ''' Collapsed=1 gives sign "+", Collapsed becomes 0, the first "+" is swapped so the name
        ''' reads "- Walls", and children are set Visible=1.
        ''' </summary>
        Public Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
            If e.RowIndex >= 0 AndAlso dgv.Columns(e.ColumnIndex).DataPropertyName = UniversalGridColumn_Name Then
                Dim dr As DataRow = DirectCast(DirectCast(dgv.CurrentRow.DataBoundItem, DataRowView).Row, DataRow)
                If dr("Summary") Then
                    ' "+" marks a collapsed row and "-" an expanded one.
                    Dim sign As String = IIf(dr("Collapsed") = 1, "+", "-")
                    dr("Collapsed") = IIf(dr("Collapsed") = 1, 0, 1)
                    Dim s As String = dr(UniversalGridColumn_Name)
                    Dim i = s.IndexOf(sign, System.StringComparison.InvariantCulture)
                    s = s.Substring(0, i) & IIf(sign = "+", "-", "+") & s.Substring(i + 1)
                    dr(UniversalGridColumn_Name) = s
                    ' Visible is the inverse of the new Collapsed value: collapsing hides
                    ' descendants, expanding shows them.
                    SetRowChildrenVisibility(dr, IIf(dr("Collapsed") = 1, 0, 1))
                End If
            End If
        End Sub

        Private Sub SetRowChildrenVisibility(dr As DataRow, visible As Integer)
            ' A separate DataView, so this filter does not change the grid's DefaultView filter.
            Dim drv As New DataView

            drv.Table = tbl

            drv.RowFilter = "OutlineLevel=" + (dr("OutlineLevel") + 1).ToString +
                " and " + UniversalGridColumn_OutlineCode + " like '" & dr(UniversalGridColumn_OutlineCode) & ".%'"

            Dim row As DataRow
            For Each drvRow As DataRowView In drv
                row = drvRow.Row
                row("Visible") = visible
                If row("Collapsed") = 0 Then
                    SetRowChildrenVisibility(row, visible)
                End If
            Next
        End Sub
    End Class

    ''' <summary>
    ''' The handler object is kept in ParentChild, and it reacts to the next FormatGridEnd, so it is
    ''' best created before the data is loaded.
    ''' </summary>
    Public Sub CreateParentChildHierarchy(OutlineCode As String, Name As String)
        ParentChild = New ParentChildHierarchy(Me, OutlineCode, Name)
    End Sub
#End Region
    ''' <summary>
    ''' True while the parameterless RefreshGrid runs, so SelectionChanged handlers can tell
    ''' rebinding from user selection.
    ''' </summary>
    Public ReadOnly Property IsRefreshingGrid As Boolean
        Get
            Return _isRefreshingGrid
        End Get
    End Property
#Region "constructors"
    Public Sub New(spName As String, codeField As String)
        MyBase.New()
        InitializeComponent()
        _spName = spName
        Me.CodeField = codeField
        dgv.AutoGenerateColumns = True
        ' Same light-blue selection colours are set in each of the three data-source constructors.
        dgv.DefaultCellStyle.SelectionBackColor = Color.FromArgb(179, 200, 232)
        dgv.DefaultCellStyle.SelectionForeColor = SystemColors.ControlText
    End Sub

    Public Sub New(spName As String, codeField As String, spParams As KeyValuePair(Of String, String)())
        MyBase.New()
        InitializeComponent()
        _spName = spName
        _spParams = spParams
        Me.CodeField = codeField
        dgv.AutoGenerateColumns = True
        dgv.DefaultCellStyle.SelectionBackColor = Color.FromArgb(179, 200, 232)
        dgv.DefaultCellStyle.SelectionForeColor = SystemColors.ControlText
    End Sub
    Public Sub New(cmd As SqlClient.SqlCommand, codeField As String)
        MyBase.New()
        InitializeComponent()
        _cmd = cmd
        Me.CodeField = codeField
        dgv.AutoGenerateColumns = True
        dgv.DefaultCellStyle.SelectionBackColor = Color.FromArgb(179, 200, 232)
        dgv.DefaultCellStyle.SelectionForeColor = SystemColors.ControlText
    End Sub

    ''' <summary>
    ''' Gives no procedure or command, so the base RefreshGrid(SearchStr, DataSource) returns
    ''' Nothing unless a subclass overrides it or sets Command.
    ''' </summary>
    Public Sub New(codeField As String)
        MyBase.New()
        InitializeComponent()
        Me.CodeField = codeField
        dgv.AutoGenerateColumns = True
    End Sub
#End Region

    ''' <summary>
    ''' Lets subclasses supply or replace the SqlCommand; it is used only when no procedure name was
    ''' given.
    ''' </summary>
    Protected Property Command As SqlClient.SqlCommand
        Get
            Return _cmd
        End Get
        Set(value As SqlClient.SqlCommand)
            _cmd = value
        End Set
    End Property

    ''' <summary>
    ''' The getter goes through GetFocusedKey and can show a message; the setter stores the key as
    ''' SelectedCode for the next rebinding and moves the current cell at once only if the key is
    ''' already in the map.
    ''' </summary>
    Public Property SelectedKey As Object
        Get
            Return GetFocusedKey()
        End Get
        Set(value As Object)
            SelectedCode = value
            If FirstVisibleCellsByKey.ContainsKey(value) Then
                Dim cell = FirstVisibleCellsByKey(value)
                dgv.CurrentCell = cell
                cell.OwningRow.Selected = True
            End If
        End Set
    End Property

#Region "Form events"
    ''' <summary>
    ''' The form whose key events were hooked on Load, kept so Disposed unhooks the same form and it
    ''' stops calling into a disposed control.
    ''' </summary>
    Private _keyForm As Form
    Private Sub UniversalGridControl_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        If _keyForm IsNot Nothing Then
            RemoveHandler _keyForm.KeyDown, AddressOf UniversalGridControl_KeyDown
            RemoveHandler _keyForm.KeyPress, AddressOf UniversalGridControl_KeyPress
            _keyForm = Nothing
        End If
    End Sub

    Private Sub UniversalGridControl_Load(sender As Object, e As EventArgs) Handles Me.Load
        AddHandler Me.ParentForm.KeyDown, AddressOf UniversalGridControl_KeyDown
        AddHandler Me.ParentForm.KeyPress, AddressOf UniversalGridControl_KeyPress
        _keyForm = Me.ParentForm

        ' KeyPreview makes the form see keys before its focused child, which the handlers below
        ' depend on.
        Me.ParentForm.KeyPreview = True
        RefreshGrid()
    End Sub
#End Region


    ''' <summary>
    ''' Fetch step, returned through ByRef. A procedure name wins over the command; with neither,
    ''' DataSource becomes Nothing. The key map is cleared because its cells belong to the previous
    ''' binding. CommandTimeout 0 means the command never times out.
    ''' </summary>
    Public Overridable Sub RefreshGrid(SearchStr As String, ByRef DataSource As Object)
        Dim dt As DataTable = Nothing
        FirstVisibleCellsByKey.Clear()
        If Not String.IsNullOrEmpty(_spName) Then
            If _spParams IsNot Nothing Then
                dt = GetList(_spName, SearchStr, _spParams)
            Else
                dt = GetList(_spName, SearchStr, Nothing)
            End If
        Else
            If _cmd IsNot Nothing Then
                If Not _cmd.Parameters.Contains("SearchStr") Then
                    _cmd.Parameters.Add("SearchStr", SqlDbType.NVarChar)
                End If
                _cmd.Parameters("SearchStr").Value = SearchStr
                _cmd.CommandTimeout = 0
                dt = GetList(_cmd)
            End If
        End If
        DataSource = dt
    End Sub

    ''' <summary>
    ''' Caption "Price$80%30:N2" gives caption and column name "Price", param "80%30:N2", MinWidth
    ''' 80, PercentWidth 30 and Format "N2". Only the text between the first and second "$" is read;
    ''' non-numeric widths become 0. The column name is trimmed before binding, so the generated
    ''' grid columns use the trimmed name.
    ''' </summary>
    Private Sub FormatGrid(DataSource As Object)
        Dim dt As DataTable = Nothing
        If TypeOf DataSource Is DataTable Then
            dt = DirectCast(DataSource, DataTable)
        Else
            If TypeOf DataSource Is DataView Then
                dt = DirectCast(DataSource, DataView).Table
            End If
        End If
        Dim headers As New List(Of UniversalGridColumn)
        If dt IsNot Nothing Then
            For Each dc As DataColumn In dt.Columns
                If dc.Caption.Contains("$") Then

                    'MinWidth | PercentWidth | Format
                    Dim s = dc.Caption.Split("$"c)
                    dc.Caption = s(0)
                    If dc.ColumnName.Contains("$") Then dc.ColumnName = dc.ColumnName.Split("$"c)(0)

                    Dim param = s(1)
                    Dim minWidth As String = String.Empty
                    Dim percentWidth As String = String.Empty
                    Dim format As String = String.Empty
                    Dim splitSymbols As Char() = {"$"c, "%"c, ":"c}

                    minWidth = param.Split(splitSymbols)(0)
                    If param.Contains("%") Then
                        percentWidth = param.Split("%"c)(1).Split(splitSymbols)(0)
                    End If
                    If param.Contains(":") Then
                        format = param.Split(":"c)(1).Split(splitSymbols)(0)
                    End If

                    Dim mw, pw As Integer
                    mw = 0
                    pw = 0
                    If IsNumeric(minWidth) Then
                        mw = minWidth
                    End If
                    If IsNumeric(percentWidth) Then
                        pw = percentWidth
                    End If
                    headers.Add(New UniversalGridColumn With {.Name = dc.ColumnName,
                              .Caption = dc.Caption,
                              .MinWidth = mw,
                              .PercentWidth = pw,
                              .Format = format})

                Else
                    headers.Add(New UniversalGridColumn With {.Name = dc.ColumnName,
                              .Caption = dc.Caption,
                              .MinWidth = 0,
                              .PercentWidth = 0})
                End If
            Next
        End If
        ' Read before binding: if binding completed while FirstVisibleColId was still -1, the map
        ' and reselection were skipped, so the handler is run again below once a visible column is
        ' known.
        Dim hadFirstVisibleColId As Boolean = FirstVisibleColId > -1
        dgv.DataSource = DataSource
        For Each column As DataGridViewColumn In dgv.Columns
            ' System columns from UniversalGridSysColumn.List are hidden whatever their header
            ' says.
            If UniversalGridSysColumn.List.Contains(column.DataPropertyName) Then
                column.Visible = False
            End If
            If headers.Any(Function(q) q.Name = column.DataPropertyName) Then
                Dim header As UniversalGridColumn = headers.Single(Function(q) q.Name = column.DataPropertyName)
                column.HeaderText = header.Caption
                'Width редактируется только, если AutoSizeMode установлен в None
                column.DefaultCellStyle.Format = header.Format

                ' PercentWidth > 0 fills with that relative weight, MinWidth as a floor; otherwise
                ' MinWidth > 0 is a fixed width, a negative MinWidth (for example "$-1") hides the
                ' column, and 0 fills with the default weight.
                If header.PercentWidth > 0 Then
                    column.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    column.FillWeight = header.PercentWidth
                    If header.MinWidth > 0 Then
                        column.MinimumWidth = header.MinWidth
                    End If
                Else
                    If header.MinWidth > 0 Then
                        column.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                        column.Width = header.MinWidth
                    Else
                        If header.MinWidth < 0 Then
                            column.Visible = False
                        Else
                            column.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        End If
                    End If
                End If
                ' Only columns with a header entry count, and hidden system columns are skipped
                ' because their Visible is already False.
                If FirstVisibleColId = -1 And column.Visible Then
                    FirstVisibleColId = column.Index
                End If
            End If
        Next
        If Not hadFirstVisibleColId AndAlso FirstVisibleColId > -1 Then
            dgv_DataBindingComplete(dgv, New DataGridViewBindingCompleteEventArgs(System.ComponentModel.ListChangedType.Reset))
        End If
        ' Raised after binding and formatting; ParentChildHierarchy sets its sort and filter here.
        RaiseEvent FormatGridEnd()
    End Sub


    Private _isRefreshingGrid As Boolean = False
    ''' <summary>
    ''' With Code, RefreshGrid keeps SelectedCode as the caller set it instead of taking it from the
    ''' current row.
    ''' </summary>
    Public CurrentSelectionChangeSource As CurrentSelectionSource = CurrentSelectionSource.User
    ''' <summary>
    ''' Order matters: the current code is captured before the data is replaced, so the new binding
    ''' can reselect it. Exit Try still reaches the flag reset, and errors are shown instead of
    ''' thrown.
    ''' </summary>
    Public Sub RefreshGrid()
        Try
            If NeedDBConnection AndAlso Connection Is Nothing Then Exit Try
            _isRefreshingGrid = True
            If CurrentSelectionChangeSource = CurrentSelectionSource.User Then
                Dim CurrentRow As DataGridViewRow = dgv.CurrentRow
                If CurrentRow IsNot Nothing Then
                    If dgv.Columns.Contains(CodeField) Then
                        If Not (IsDBNull(CurrentRow.Cells(CodeField).Value)) Then
                            SelectedCode = CurrentRow.Cells(CodeField).Value
                        End If
                    End If
                End If
            End If
            Dim ds As Object = Nothing
            RefreshGrid(tbSearch.Text, ds)
            FormatGrid(ds)

        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
        _isRefreshingGrid = False
    End Sub

    ''' <summary>
    ''' Subclasses set this False to refresh without a Connection.
    ''' </summary>
    Protected NeedDBConnection As Boolean = True


    ''' <summary>
    ''' Every change of the search text reloads the data.
    ''' </summary>
    Private Sub tbSearch_TextChanged(sender As Object, e As EventArgs) Handles tbSearch.TextChanged
        RefreshGrid()
    End Sub

    ''' <summary>
    ''' Returns the current row's code as a String, or "" after a message when there is no code
    ''' column or no current row.
    ''' </summary>
    Public Function GetFocusedCode() As String
        If dgv.Columns.Cast(Of DataGridViewColumn)().Any(Function(column) column.DataPropertyName = CodeField) = False Then
            WarningMsg(My.Resources.messages.Pm_NotCodeColumn)
            Return ""
        End If
        Dim currentRow = dgv.CurrentRow
        If currentRow Is Nothing Then
            InformationMsg(My.Resources.messages.Pm_SelectNorm)
            Return ""
        End If
        Return currentRow.Cells(CodeField).Value
    End Function
    ''' <summary>
    ''' Same checks as GetFocusedCode, but returns the raw cell value, or Nothing on failure.
    ''' </summary>
    Public Function GetFocusedKey() As Object
        If dgv.Columns.Cast(Of DataGridViewColumn)().Any(Function(column) column.DataPropertyName = CodeField) = False Then
            WarningMsg(My.Resources.messages.Pm_NotCodeColumn)
            Return Nothing
        End If
        Dim currentRow = dgv.CurrentRow
        If currentRow Is Nothing Then
            InformationMsg(My.Resources.messages.Pm_SelectNorm)
            Return Nothing
        End If
        Return currentRow.Cells(CodeField).Value
    End Function

    ''' <summary>
    ''' For each row: records its first visible cell by code, selects it if its code equals
    ''' SelectedCode (with several matches, the last becomes current), and applies its style
    ''' columns.
    ''' </summary>
    Private Sub dgv_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles dgv.DataBindingComplete
        FirstVisibleCellsByKey.Clear()
        For Each row As DataGridViewRow In dgv.Rows

            If FirstVisibleColId > -1 Then
                If Not FirstVisibleCellsByKey.ContainsKey(row.Cells(CodeField).Value) Then
                    FirstVisibleCellsByKey.Add(row.Cells(CodeField).Value, row.Cells(FirstVisibleColId))
                End If
            End If

            If SelectedCode = row.Cells(CodeField).Value Then
                If FirstVisibleColId > -1 Then
                    dgv.CurrentCell = row.Cells(FirstVisibleColId)
                End If
                row.Selected = True
            End If
            'формат цвет
            Dim newBackColor = String.Empty
            ' DBNull becomes "" through ToString, so an empty style cell leaves the row unchanged;
            ' colours are HTML strings such as "#FFCC00" or colour names.
            If dgv.Columns.Contains("BackColor") Then
                newBackColor = row.Cells("BackColor").Value.ToString()
            End If
            Dim newFontStyle = String.Empty
            If dgv.Columns.Contains("FontStyle") Then
                newFontStyle = row.Cells("FontStyle").Value.ToString()
            End If
            Dim newFontColor = String.Empty
            If dgv.Columns.Contains("FontColor") Then
                newFontColor = row.Cells("FontColor").Value.ToString()
            End If

            If Not String.IsNullOrEmpty(newBackColor) Then
                row.DefaultCellStyle.BackColor = ColorTranslator.FromHtml(newBackColor)
            End If

            If Not String.IsNullOrEmpty(newFontColor) Then
                row.DefaultCellStyle.ForeColor = ColorTranslator.FromHtml(newFontColor)
            End If

            If Not String.IsNullOrEmpty(newFontStyle) Then
                Dim fs = dgv.DefaultCellStyle.Font.Style
                ' "B", "I" or "U" replaces the style; any other non-empty value keeps the grid's
                ' default font style.
                Select Case newFontStyle
                    Case "B"
                        fs = Drawing.FontStyle.Bold
                    Case "I"
                        fs = Drawing.FontStyle.Italic
                    Case "U"
                        fs = Drawing.FontStyle.Underline
                End Select
                row.DefaultCellStyle.Font = New Drawing.Font(dgv.DefaultCellStyle.Font, fs)
            End If

        Next
    End Sub


    ''' <summary>
    ''' Also fires for selection changes caused by rebinding; IsRefreshingGrid tells them apart.
    ''' </summary>
    Private Sub dgv_SelectionChanged(sender As Object, e As EventArgs) Handles dgv.SelectionChanged
        RaiseEvent SelectionChanged()
    End Sub


#Region "LinkPropertySubs"
    ''' <summary>
    ''' Form-level key handlers act only while this control's grid or search box has focus, so
    ''' several grids can share one form.
    ''' </summary>
    Protected ReadOnly Property Active() As Boolean
        Get
            Return dgv.Focused Or tbSearch.Focused
        End Get
    End Property

    ''' <summary>
    ''' While the search box has focus, the paging and arrow keys move focus to the grid and are
    ''' replayed with SendKeys so the grid moves its selection; with the grid focused it handles
    ''' them itself.
    ''' </summary>
    Private Sub UniversalGridControl_KeyDown(sender As Object, e As KeyEventArgs)
        If Active Then
            Select Case e.KeyCode
                Case Keys.PageUp
                    If Not dgv.Focused Then
                        dgv.Focus()
                        SendKeys.Send("{PGUP}")
                    End If
                Case Keys.PageDown
                    If Not dgv.Focused Then
                        dgv.Focus()
                        SendKeys.Send("{PGDN}")
                    End If
                Case Keys.Up
                    If Not dgv.Focused Then
                        dgv.Focus()
                        SendKeys.Send("{UP}")
                    End If
                Case Keys.Down
                    If Not dgv.Focused Then
                        dgv.Focus()
                        SendKeys.Send("{DOWN}")
                    End If
            End Select
        End If
    End Sub


    ''' <summary>
    ''' A printable character typed outside the search box moves focus there, clears it (which
    ''' triggers one refresh) and replays the character, which starts a new search.
    ''' </summary>
    Private Sub UniversalGridControl_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Active AndAlso Not tbSearch.Focused AndAlso Not Char.IsControl(e.KeyChar) Then
            tbSearch.Focus()
            tbSearch.ResetText()
            Dim keyText As String = e.KeyChar
            ' SendKeys gives these characters special meaning, so they are wrapped in braces to be
            ' typed literally; "+" is sent as "{+}" instead of acting as Shift.
            If "+^%~(){}[]".IndexOf(e.KeyChar) >= 0 Then keyText = "{" & e.KeyChar & "}"
            SendKeys.Send(keyText)
        End If
    End Sub
#End Region
End Class
