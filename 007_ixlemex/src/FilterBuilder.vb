' Turns the rows of a DataGridView into a DataView row filter expression and applies it to a bound
' view. Each grid row picks a conjunction, a field caption, a comparison and a value, and the
' cells are found through four column-name properties. InitColumns fills the combo lists on Enter,
' and the Filter property builds the text from the lookup tables the constructor fills. View,
' fields and the column-name properties must be set before the grid is entered or filtered. A
' design-time action list switches the column headers between Russian and English.
#Region " Imports "

Imports System.Drawing
Imports System.Windows.Forms
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Windows.Forms.Design

#End Region

''' <summary>
''' A grid whose rows are filter conditions; it applies them to View when the assigned apply button
''' is clicked or ApplyFilter is called.
''' </summary>
<Designer(GetType(FilterBuilderDesigner))> _
Public Class FilterBuilder
  Inherits DataGridView

#Region " Members "
  ''' <summary>
  ''' The view whose RowFilter is set and cleared; InitColumns also reads its table's columns when
  ''' fields is empty. While it is Nothing, apply and clear do nothing.
  ''' </summary>
  Private m_view As DataView = Nothing

  Public Property View() As DataView
    Get
      Return m_view
    End Get
    Set(ByVal value As DataView)
      m_view = value
    End Set
  End Property
#Region " ApplyFilterButton "
  ''' <summary>
  ''' Because the field is WithEvents, assigning a button through the property moves the Click
  ''' handler below from the old button to the new one.
  ''' </summary>
  Private WithEvents m_applyFilterButton As Button = Nothing
  Public Property ApplyFilterButton() As Button
    Get
      Return (m_applyFilterButton)
    End Get
    Set(ByVal value As Button)
      m_applyFilterButton = value
    End Set
  End Property

  Private Sub FilterButton_Click(ByVal sender As Object, ByVal e As Global.System.EventArgs) Handles m_applyFilterButton.Click
    ApplyFilter()
  End Sub

  ''' <summary>
  ''' Filter is read once into str so the error message can show the text; if building the text
  ''' throws, str stays empty. An invalid expression makes the RowFilter setter throw, which lands
  ''' in the same handler.
  ''' </summary>
  Public Sub ApplyFilter()
    If View Is Nothing Then Exit Sub
    Dim str$ = ""
    Try
      str = Filter
      View.RowFilter = Filter
    Catch ex As Exception
      Misc.ShowExtError("Ошибка применения фильтра: " + str, ex.ToString)
    End Try
  End Sub
#End Region
#Region " ClearFilterButton "
  Private WithEvents m_clearFilterButton As Button = Nothing
  Public Property ClearFilterButton() As Button
    Get
      Return (m_clearFilterButton)
    End Get
    Set(ByVal value As Button)
      m_clearFilterButton = value
    End Set
  End Property

  Private Sub ClearFilterButton_Click(ByVal sender As Object, ByVal e As Global.System.EventArgs) Handles m_clearFilterButton.Click
    ClearFilter()
  End Sub

  ''' <summary>
  ''' An empty RowFilter shows every row again; the condition rows in the grid are left as they are.
  ''' </summary>
  Public Sub ClearFilter()
    If View Is Nothing Then Exit Sub
    View.RowFilter = ""
  End Sub

#End Region
#End Region

  ''' <summary>
  ''' Maps each caption shown in the field list to the DataColumn name written into the expression.
  ''' </summary>
  Public fields As New Dictionary(Of String, String)
  ''' <summary>
  ''' Maps the Russian conjunction captions to the And and Or keywords of the expression syntax.
  ''' </summary>
  Private logical As New Dictionary(Of String, String)
  ''' <summary>
  ''' Maps each comparison caption in the compare list to the function that writes that condition.
  ''' </summary>
  Private expressionBuilder As New Dictionary(Of String, ComparationOp)
  Private Delegate Function ComparationOp(ByVal col As String, ByVal val As String) As String

  Public Sub New()
    MyBase.New()

    ' At design time the lookup tables stay empty, so no lists are filled and Filter returns an
    ' empty string.
    If Me.DesignMode Then Return

    logical.Add("И", "And")
    logical.Add("Или", "Or")

    expressionBuilder.Add("не равно", AddressOf Op_NotEqualTo)
    expressionBuilder.Add("равно", AddressOf Op_EqualTo)
    expressionBuilder.Add("больше", AddressOf Op_GreaterThen)
    expressionBuilder.Add("больше или равно", AddressOf Op_GreaterThenOrEqualTo)
    expressionBuilder.Add("меньше", AddressOf Op_LowerThen)
    expressionBuilder.Add("меньше или равно", AddressOf Op_LowerThenOrEqualTo)
    expressionBuilder.Add("в пределах", AddressOf Op_In)
    expressionBuilder.Add("вне", AddressOf Op_NotIn)
    expressionBuilder.Add("содержит", AddressOf Op_Contains)
    expressionBuilder.Add("не содержит", AddressOf Op_NotContains)
    expressionBuilder.Add("содержит точно", AddressOf Op_ContainsPrec) ' ищет точные совпадения
    expressionBuilder.Add("как", AddressOf Op_Like)
    expressionBuilder.Add("не как", AddressOf Op_NotLike)
  End Sub

#Region " Operators "

  ''' <summary>
  ''' Starts from "1=1" so every condition can be prefixed with its conjunction, and returns an
  ''' empty string for an empty grid. Conditions are joined with no parentheses, so And binds
  ''' tighter than Or. Example: conjunction Или, a caption mapped to FullName, compare содержит and
  ''' value O'Neil give "1=1 Or [FullName] like '%O''Neil%'".
  ''' </summary>
  Public ReadOnly Property Filter() As String
    Get
      If Me.DesignMode Then Return ""
      If Rows.Count = 0 Then Return ""
      Dim filterText As String = "1=1"
      For Each row As DataGridViewRow In Rows
        If row.IsNewRow Then Continue For
        ' A row with no field (Mono's new-row placeholder once an edit began on it) adds no
        ' condition; any other field cell must hold a key of fields (a caption), an unknown caption
        ' throws here, before any text is built.
        Dim caption As String = CStr(row.Cells(FilterBuilder_FieldName).Value)
        If caption = "" Then Continue For
        Dim fieldName As String = fields(caption)
        ' A caption mapped to an empty column name adds no condition.
        If fieldName = "" Then Continue For
        Dim andOr As String = CStr(row.Cells(FilterBuilder_AndOr).Value)
        ' A blank conjunction means And; any other caption must be a key of logical or the lookup
        ' throws.
        If andOr = "" Then andOr = "And" Else andOr = logical(andOr)
        Dim Compare As String = CStr(row.Cells(FilterBuilder_Compare).Value)
        Dim Value As String = CStr(row.Cells(FilterBuilder_Value).Value)
        ' Doubling single quotes keeps the value inside one quoted literal.
        If Value IsNot Nothing Then Value = Value.Replace("'", "''")
        Dim oper As ComparationOp
        ' A blank comparison falls back to equality; an unknown caption throws
        ' KeyNotFoundException.
        If Compare Is Nothing Or Compare = String.Empty Then _
            oper = AddressOf Op_EqualTo Else oper = expressionBuilder(Compare)
        filterText += " " & andOr & " " & oper(fieldName, Value)
      Next
      Return filterText
    End Get
  End Property

#Region " Sql Operators "
  ' равно
  Private Function Op_EqualTo(ByVal col As String, ByVal val As String) As String
    Return "[" + col + "] = '" + val + "'"
  End Function
  Private Function Op_NotEqualTo(ByVal col As String, ByVal val As String) As String
    Return "[" + col + "] <> '" + val + "'"
  End Function

  ''' <summary>
  ''' Every comparison writes the value as a quoted string literal, including a Nothing value, which
  ''' becomes ''.
  ''' </summary>
  Private Function Op_GreaterThen(ByVal col As String, ByVal val As String) As String
    Return "[" + col + "] > '" + val + "'"
  End Function

  Private Function Op_GreaterThenOrEqualTo(ByVal col As String, ByVal val As String) As String
    Return "[" + col + "] >= '" + val + "'"
  End Function

  Private Function Op_LowerThen(ByVal col As String, ByVal val As String) As String
    Return "[" + col + "] < '" + val + "'"
  End Function

  Private Function Op_LowerThenOrEqualTo(ByVal col As String, ByVal val As String) As String
    Return "[" + col + "] <= '" + val + "'"
  End Function

  ''' <summary>
  ''' The whole value goes into the list as one quoted item.
  ''' </summary>
  Private Function Op_In(ByVal col As String, ByVal val As String) As String
    Return "[" + col + "] in ('" + val + "')"
  End Function

  Private Function Op_NotIn(ByVal col As String, ByVal val As String) As String
    Return "not ([" + col + "] in ('" + val + "'))"
  End Function

  ''' <summary>
  ''' Wraps the value in % wildcards, so the value matches anywhere in the column text.
  ''' </summary>
  Private Function Op_Contains(ByVal col As String, ByVal val As String) As String
    Return "[" + col + "] like '%" + val + "%'"
  End Function

  Private Function Op_NotContains(ByVal col As String, ByVal val As String) As String
    Return "not ([" + col + "] like '%" + val + "%')"
  End Function

  ''' <summary>
  ''' Writes the same text as Op_Like: with no added wildcards it matches the whole value unless the
  ''' value holds its own wildcards.
  ''' </summary>
  Private Function Op_ContainsPrec(ByVal col As String, ByVal val As String) As String
    Return "[" + col + "] like '" + val + "'"
  End Function

  Private Function Op_Like(ByVal col As String, ByVal val As String) As String
    Return "[" + col + "] like '" + val + "'"
  End Function

  Private Function Op_NotLike(ByVal col As String, ByVal val As String) As String
    Return "not ([" + col + "] like '" + val + "')"
  End Function
#End Region

#End Region

#Region " Initialize "
  ''' <summary>
  ''' While True, selection changes do not open an editor, for example while rows are set up in
  ''' code.
  ''' </summary>
  Public InitMode As Boolean = False
  ''' <summary>
  ''' Runs on each Enter, so the lists are ready when the user first edits.
  ''' </summary>
  Private Sub InitColumns(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
    InitColumns()
  End Sub
  ''' <summary>
  ''' Each list is filled only while it is empty, so repeated calls cost little and later changes to
  ''' fields do not reach a filled list. The column-name properties must name combo box columns; any
  ''' other type makes DirectCast throw.
  ''' </summary>
  Public Sub InitColumns()
    If Me.DesignMode Then Exit Sub
    Dim andOrColumn As DataGridViewComboBoxColumn = DirectCast(Columns(FilterBuilder_AndOr), DataGridViewComboBoxColumn)
    Dim fieldNameColumn As DataGridViewComboBoxColumn = DirectCast(Columns(FilterBuilder_FieldName), DataGridViewComboBoxColumn)
    Dim compareColumn As DataGridViewComboBoxColumn = DirectCast(Columns(FilterBuilder_Compare), DataGridViewComboBoxColumn)
    If andOrColumn.Items.Count = 0 Then
      Dim temp(logical.Count - 1) As String
      logical.Keys.CopyTo(temp, 0)
      andOrColumn.Items.AddRange(temp)
    End If
    If fieldNameColumn.Items.Count = 0 Then
      ' Only an empty fields table is filled from the view's table, as caption to ColumnName. Two
      ' columns with the same caption make Dictionary.Add throw.
      If fields.Count = 0 And View IsNot Nothing AndAlso View.Table IsNot Nothing Then
        For Each col As DataColumn In View.Table.Columns
          fields.Add(col.Caption, col.ColumnName)
        Next
      End If
      Dim temp(fields.Count - 1) As String
      fields.Keys.CopyTo(temp, 0)
      fieldNameColumn.Items.AddRange(temp)
    End If
    If compareColumn.Items.Count = 0 Then
      Dim temp(expressionBuilder.Count - 1) As String
      expressionBuilder.Keys.CopyTo(temp, 0)
      compareColumn.Items.AddRange(temp)
    End If
  End Sub

#End Region

  ''' <summary>
  ''' Opens the editor of the newly selected cell with BeginEdit(False), which leaves its text
  ''' unselected, and drops a combo box list at once, so a choice takes one click.
  ''' </summary>
  Private Sub StartEdit(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SelectionChanged
    If Me.DesignMode Then Return
    ' InitMode stops the editor from opening on each selection change, for example while rows are
    ' set up in code; so does a grid without the focus, as while its form is still loading (Mono
    ' would drop the list outside the window and leave it open after the form closes).
    If InitMode Or Not ContainsFocus Then Exit Sub
    BeginEdit(False)
    If TypeOf Me.EditingControl Is ComboBox Then
      DirectCast(EditingControl, ComboBox).DroppedDown = True
    End If
  End Sub

  Private Sub CloseList(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.CellValidating, Me.Leave, Me.HandleDestroyed
    ' Mono closes no dropped list when its edit ends, the grid loses the focus or its form closes:
    ' the list stayed on screen, even after the form. Leaving the grid ends the edit and then,
    ' the grid still having the focus, drops the list of the row it adds.
    If TypeOf Me.EditingControl Is ComboBox Then DirectCast(EditingControl, ComboBox).DroppedDown = False
  End Sub

  ''' <summary>
  ''' This property and the three below hold column names, not values, and index Columns in Filter,
  ''' InitColumns and Translate.
  ''' </summary>
  Private m_FilterBuilder_AndOr As String
  Public Property FilterBuilder_AndOr() As String
    Get
      Return m_FilterBuilder_AndOr
    End Get
    Set(ByVal value As String)
      m_FilterBuilder_AndOr = value
    End Set
  End Property
  Private m_FilterBuilder_FieldName As String
  Public Property FilterBuilder_FieldName() As String
    Get
      Return m_FilterBuilder_FieldName
    End Get
    Set(ByVal value As String)
      m_FilterBuilder_FieldName = value
    End Set
  End Property
  Private m_FilterBuilder_Compare As String
  Public Property FilterBuilder_Compare() As String
    Get
      Return m_FilterBuilder_Compare
    End Get
    Set(ByVal value As String)
      m_FilterBuilder_Compare = value
    End Set
  End Property
  Private m_FilterBuilder_Value As String
  Public Property FilterBuilder_Value() As String
    Get
      Return m_FilterBuilder_Value
    End Get
    Set(ByVal value As String)
      m_FilterBuilder_Value = value
    End Set
  End Property

End Class

''' <summary>
''' Designer action list for a FilterBuilder whose Translate switches the four column headers
''' between the two languages.
''' </summary>
Public Class FilterBuilderActionList
  Inherits DesignerActionList

  Dim designerActionUISvc As DesignerActionUIService = Nothing
  Dim host As IDesignerHost = Nothing
  Dim relatedControl As FilterBuilder = Nothing
  Dim relatedDesigner As FilterBuilderDesigner = Nothing

  ''' <summary>
  ''' Gets the designer host from the component's site and keeps the control and its designer for
  ''' Translate.
  ''' </summary>
  Public Sub New(ByVal component As IComponent)
    MyBase.New(component)

    relatedControl = DirectCast(component, FilterBuilder)
    host = DirectCast(Me.Component.Site.GetService(GetType(IDesignerHost)),  _
        IDesignerHost)
    Dim designer As IDesigner = host.GetDesigner(Me.Component)
    relatedDesigner = DirectCast(designer, FilterBuilderDesigner)

  End Sub 'New

  Public Sub Translate()

    If Not (host Is Nothing) Then

      ' Translate the columns
      Dim comboColAndOr As DataGridViewComboBoxColumn = DirectCast( _
              relatedControl.Columns(relatedControl.FilterBuilder_AndOr),  _
              DataGridViewComboBoxColumn)
      Dim comboColFieldName As DataGridViewComboBoxColumn = DirectCast( _
              relatedControl.Columns(relatedControl.FilterBuilder_FieldName), _
              DataGridViewComboBoxColumn)
      Dim comboColCompare As DataGridViewComboBoxColumn = DirectCast( _
              relatedControl.Columns(relatedControl.FilterBuilder_Compare), _
              DataGridViewComboBoxColumn)
      Dim textColValue As DataGridViewTextBoxColumn = DirectCast( _
              relatedControl.Columns(relatedControl.FilterBuilder_Value), _
              DataGridViewTextBoxColumn)

      ' The flag names the target language: Russian headers now switch to English, and any other
      ' header text switches to Russian.
      Dim strFlag As String = CStr(IIf(comboColAndOr.HeaderText = "И/Или", "EN", "RU"))
      comboColAndOr.HeaderText = CStr(IIf(strFlag = "RU", "И/Или", "And/Or"))
      comboColFieldName.HeaderText = CStr(IIf(strFlag = "RU", "Имя поля", "Field name"))
      comboColCompare.HeaderText = CStr(IIf(strFlag = "RU", "Проверка", "Compare"))
      textColValue.HeaderText = CStr(IIf(strFlag = "RU", "Значение", "Value"))

      ' The loop walks the grid's Columns and changes only the host container, removing each
      ' column and adding it again under its own Name.
      For Each col As DataGridViewColumn In relatedControl.Columns
        host.Container.Remove(col)
        host.Container.Add(col, col.Name)
      Next

    End If
  End Sub 'Translate

End Class 'FilterBuilderActionList
