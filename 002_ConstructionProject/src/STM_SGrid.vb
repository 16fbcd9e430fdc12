Imports System.Data.SqlClient

''' <summary>
''' The tree of construction objects (ss.SObjects_Select) in a grid, with the editing that the STM
''' reference dialog offers: add a sibling or a child, edit the name and code, delete, and move
''' (cut and paste) or copy (copy and paste) an object under the focused one. SelectedId is the
''' focused object's id, -1 when none.
''' </summary>
Public Class STM_SGrid
    Inherits UserControl

    Private ReadOnly ugc As New UniversalGridControl("ss.SObjects_Select", "Ид.")
    Private ReadOnly spAdapter As New dsSmetaSSTableAdapters.SPAdapter
    Private clipboardId As Integer = -1
    Private clipboardIsCut As Boolean

    Public Sub New()
        ugc.CreateParentChildHierarchy("CodeOutline", "Наименование")
        ugc.Dock = DockStyle.Fill
        Controls.Add(ugc)
        spAdapter.Connection = UltraXLS.CommonMisc.db
    End Sub

    ''' <summary>The grid, whose double click the dialog takes as a choice.</summary>
    Public ReadOnly Property SGridSTM As DataGridView
        Get
            Return ugc.dgv
        End Get
    End Property

    Public Property [ReadOnly] As Boolean
        Get
            Return ugc.dgv.ReadOnly
        End Get
        Set(value As Boolean)
            ugc.dgv.ReadOnly = value
        End Set
    End Property

    Public Property SelectedId As Integer
        Get
            If ugc.dgv.CurrentRow Is Nothing OrElse Not ugc.dgv.Columns.Contains(ugc.CodeField) Then Return -1
            Dim v = ugc.dgv.CurrentRow.Cells(ugc.CodeField).Value
            If v Is Nothing OrElse IsDBNull(v) Then Return -1
            Return CInt(v)
        End Get
        Set(value As Integer)
            ugc.SelectedKey = value
        End Set
    End Property

    Public Sub RefreshGrid()
        ugc.RefreshGrid()
    End Sub

    ''' <summary>Reads the object's name, code and parent; False when the id is unknown.</summary>
    Private Function ReadObject(id As Integer, ByRef name As String, ByRef code As String, ByRef parentId As Integer?, ByRef projectCode As String) As Boolean
        Dim sCode As String = Nothing, tObjectId As Integer? = Nothing, projectPath As String = Nothing
        spAdapter.SObjects_GetSObjectNameAndCode(id, name, code, sCode, parentId, tObjectId, projectCode, projectPath)
        Return name IsNot Nothing
    End Function

    ''' <summary>Asks for the name and code; False when cancelled or the name is left empty.</summary>
    Private Shared Function AskNameAndCode(ByRef name As String, ByRef code As String) As Boolean
        Dim n = InputBox("Наименование", "Объект", name)
        If String.IsNullOrEmpty(n) Then Return False
        Dim c = InputBox("Код", "Объект", code)
        name = n
        code = c
        Return True
    End Function

    ''' <summary>Adds an object beside the focused one (at the top level when none is focused).</summary>
    Public Sub Add()
        Dim parentId As Integer? = Nothing
        Dim name As String = Nothing, code As String = Nothing, projectCode As String = Nothing
        If SelectedId <> -1 Then ReadObject(SelectedId, name, code, parentId, projectCode)
        Insert(parentId, String.Empty, String.Empty, projectCode)
    End Sub

    ''' <summary>Adds an object under the focused one.</summary>
    Public Sub AddChild()
        If SelectedId = -1 Then Return
        Insert(SelectedId, String.Empty, String.Empty, Nothing)
    End Sub

    Private Sub Insert(parentId As Integer?, name As String, code As String, projectCode As String)
        If Not AskNameAndCode(name, code) Then Return
        spAdapter.SObjects_Update(Nothing, name, code, parentId, projectCode)
        RefreshGrid()
    End Sub

    Public Sub Edit()
        Dim id = SelectedId
        If id = -1 Then Return
        Dim name As String = Nothing, code As String = Nothing, parentId As Integer? = Nothing, projectCode As String = Nothing
        If Not ReadObject(id, name, code, parentId, projectCode) Then Return
        If Not AskNameAndCode(name, code) Then Return
        spAdapter.SObjects_Update(id, name, code, parentId, projectCode)
        RefreshGrid()
    End Sub

    Public Sub Delete()
        Dim id = SelectedId
        If id = -1 Then Return
        If MsgBox("Удалить объект?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> MsgBoxResult.Yes Then Return
        Using cmd As New SqlCommand("ss.SObjects_Delete", UltraXLS.CommonMisc.db)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("@Id", id)
            If cmd.Connection.State <> ConnectionState.Open Then cmd.Connection.Open()
            cmd.ExecuteNonQuery()
        End Using
        RefreshGrid()
    End Sub

    Public Sub Cut()
        clipboardId = SelectedId
        clipboardIsCut = True
    End Sub

    Public Sub Copy()
        clipboardId = SelectedId
        clipboardIsCut = False
    End Sub

    ''' <summary>Moves the cut object, or adds a copy of the copied one, under the focused object.</summary>
    Public Sub Paste()
        Dim target = SelectedId
        If clipboardId = -1 OrElse target = -1 OrElse target = clipboardId Then Return
        Dim name As String = Nothing, code As String = Nothing, parentId As Integer? = Nothing, projectCode As String = Nothing
        If Not ReadObject(clipboardId, name, code, parentId, projectCode) Then Return
        spAdapter.SObjects_Update(If(clipboardIsCut, CType(clipboardId, Integer?), Nothing), name, code, target, projectCode)
        If clipboardIsCut Then clipboardId = -1
        RefreshGrid()
    End Sub
End Class
