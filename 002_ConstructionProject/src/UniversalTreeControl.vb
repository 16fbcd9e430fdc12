' Fills a TreeView from data rows by querying the children of each node in turn, starting from the
' root key -1. Subclasses supply a SqlCommand and column names, or override RefreshData to produce
' their own table or view. Each change to the search box rebuilds the whole tree. The parent
' form's keystrokes are routed to the control while it has focus: navigation keys go to the tree,
' and printable characters go to the search box. The form handlers are attached on Load and
' detached on Disposed.
Imports System.Data.SqlClient
Imports System.Windows.Forms

Partial Public Class UniversalTreeControl
  Inherits System.Windows.Forms.UserControl
  ''' <summary>
  ''' The command must have a parameter named "ParentId"; it runs once for every node added, so a
  ''' tree of N nodes costs N+1 queries.
  ''' </summary>
  Protected Property Command As SqlCommand
  Protected Property KeyField As String = "Id"
  Protected Property ParentField As String
  Protected Property NameField As String = "Name"

  Protected utcTreeView As TreeView = Nothing
  Private attachedForm As Form = Nothing
  Protected Sub New()
    InitializeComponent()
    Me.utcTreeView = Me.UtC_TreeControl1.utcTreeView
  End Sub

  ''' <summary>
  ''' The default ignores SearchStr, and it yields an empty table when Command is Nothing, so the
  ''' tree stays blank; overrides may return a DataTable or a DataView.
  ''' </summary>
  Protected Overridable Sub RefreshData(ByVal ParentKey As Object, SearchStr As String, ByRef DataSource As Object)
    Dim tbl As New DataTable
    If Command IsNot Nothing Then
      Command.Parameters("ParentId").Value = ParentKey
      Using rdr = Command.ExecuteReader()
        tbl.Load(rdr)
      End Using
    End If
    DataSource = tbl
  End Sub

  ''' <summary>
  ''' Depth-first: each row becomes a node and is then expanded by a recursive call with its own
  ''' key, so the recursion ends only where the query returns no rows for a key; a cycle in the
  ''' parent links would never end.
  ''' </summary>
  Private Sub RefreshView(ParentKey As Object, ParentNode As System.Windows.Forms.TreeNode)
    Dim DataSource As Object = Nothing
    RefreshData(ParentKey, tbSearch.Text, DataSource)
    Dim tbl As DataTable = Nothing
    If TypeOf (DataSource) Is DataTable Then
      tbl = DirectCast(DataSource, DataTable)
    ElseIf TypeOf (DataSource) Is DataView Then
      tbl = DirectCast(DataSource, DataView).Table
    End If

    If tbl IsNot Nothing Then
      For Each row As DataRow In tbl.Rows
        ' At the root level the type of the key column decides the test: integer keys keep rows whose
        ' parent is -1 or less, and other keys keep rows whose parent is an empty string.
        If tbl.Columns(Me.KeyField).DataType Is GetType(Integer) Then
          If ParentNode Is Nothing AndAlso row(Me.ParentField) > -1 Then Continue For
        Else
          If ParentNode Is Nothing AndAlso row(Me.ParentField) <> String.Empty Then Continue For
        End If

        Dim node As TreeNode
        If ParentNode Is Nothing Then
          ' The key becomes the node's Name, so nodes can later be found by key.
          node = utcTreeView.Nodes.Add(row(Me.KeyField), row(Me.NameField))
        Else
          node = ParentNode.Nodes.Add(row(Me.KeyField), row(Me.NameField))
        End If
        RefreshView(row(KeyField), node)
      Next
    End If

  End Sub

  Public Sub RefreshData()
    Try
    ' When there is no database connection the existing nodes are kept as they are.
    If UltraXLS.CommonMisc.db Is Nothing Then Return
      utcTreeView.Nodes.Clear()
      RefreshView(-1, Nothing)
    Catch ex As Exception
      Misc.ShowExtError("", ex.ToString)
    End Try
  End Sub

  Private Sub tbSearch_TextChanged(sender As Object, e As EventArgs) Handles tbSearch.TextChanged
    RefreshData()
  End Sub

  Private ReadOnly Property Active As Boolean
    Get
      Return utcTreeView.Focused Or tbSearch.Focused
    End Get
  End Property

  ''' <summary>
  ''' The form saved at Load is used here because ParentForm may already be Nothing by the time the
  ''' control is disposed.
  ''' </summary>
  Private Sub UniversalTreeControl_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
    If attachedForm IsNot Nothing Then
      RemoveHandler attachedForm.KeyDown, AddressOf UniversalTreeControl_KeyDown
      RemoveHandler attachedForm.KeyPress, AddressOf UniversalTreeControl_KeyPress
      attachedForm = Nothing
    End If
  End Sub

  Private Sub UniversalTreeControl_Load(sender As Object, e As EventArgs) Handles Me.Load
    attachedForm = Me.ParentForm
    AddHandler Me.ParentForm.KeyDown, AddressOf UniversalTreeControl_KeyDown
    AddHandler Me.ParentForm.KeyPress, AddressOf UniversalTreeControl_KeyPress
    ' KeyPreview lets the form see keys before the focused child control does, which the routing
    ' below depends on.
    Me.ParentForm.KeyPreview = True
    Me.RefreshData()
  End Sub

  Private Sub UniversalTreeControl_KeyDown(sender As Object, e As KeyEventArgs)
    If Not Active Then : Return : End If

    Select Case e.KeyCode
      Case Keys.Up
        ' When the tree already has focus it handles the key itself; otherwise the key went to the
        ' search box, so focus moves to the tree and the key is sent again.
        If utcTreeView.Focused Then Return
        utcTreeView.Focus()
        SendKeys.Send("{UP}")
      Case Keys.Down
        If utcTreeView.Focused Then Return
        utcTreeView.Focus()
        SendKeys.Send("{DOWN}")
      Case Keys.PageUp
        If utcTreeView.Focused Then Return
        utcTreeView.Focus()
        SendKeys.Send("{PGUP}")
      Case Keys.PageDown
        If utcTreeView.Focused Then Return
        utcTreeView.Focus()
        SendKeys.Send("{PGDN}")
    End Select
  End Sub

  Private Sub UniversalTreeControl_KeyPress(sender As Object, e As KeyPressEventArgs)
    If Not Active Then : Return : End If

    If Not tbSearch.Focused Then
      ' Control characters such as Backspace are left to the focused control.
      If Char.IsControl(e.KeyChar) Then : Return : End If
      tbSearch.Focus()
      ' Clearing first makes the typed character start a new search.
      tbSearch.ResetText()
      Dim keyText As String = e.KeyChar
      ' SendKeys treats these characters as commands, so they are wrapped in braces; for example
      ' "+" is sent as "{+}".
      If "+^%~(){}[]".IndexOf(e.KeyChar) >= 0 Then keyText = "{" & keyText & "}"
      SendKeys.Send(keyText)
    End If
  End Sub

End Class
