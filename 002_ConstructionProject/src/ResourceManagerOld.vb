' A WinForms dialog for building the resource list of the active Microsoft Project plan from a
' pool of resources filtered by project and type. Load copies the plan's resources into the
' selected list and fills the pool. Adding moves the pool entries that match by name and type into
' a holding list and puts the first of them into the selected list. Removing moves them back to
' the pool. Save adds only selected entries whose ProjectId is above zero to the plan.
Imports System.ComponentModel
Imports Microsoft.Office.Interop.MSProject

Public Class ResourceManagerOld

    Public Sub New()
        InitializeComponent()
        ' Only the columns defined on the grids are shown, so MspResource properties without a
        ' column stay hidden.
        dgvPullRes.AutoGenerateColumns = False
        dgvCurrentRes.AutoGenerateColumns = False
    End Sub

	Private Sub ResourceManager_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Entries built here get no ProjectId, unlike pool entries from MspResource.GetList.
        For Each row In PPInterop.application.ActiveProject.Resources
            If row IsNot Nothing Then
                Dim res As New MspResource
                res.Id = row.id
                res.Uid = row.UniqueID
                res.Name = row.Name
                res.TypeId = row.Type
                _resourceSelectedList.Add(res)
            End If
        Next
        dgvCurrentRes.DataSource = _resourceSelectedList

        cbResourceType.DataSource = ResourceType.GetList
        _projectList = MspProjects.GetList
        cbProjects.DataSource = _projectList
        _resourceList = MspResource.GetList
        dgvPullRes.DataSource = _resourceList
    End Sub

    Private Sub Filter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbProjects.SelectedIndexChanged, cbResourceType.SelectedIndexChanged
        FilterPullRes()
    End Sub

    Private Sub FilterPullRes()
        Dim d = _resourceList.ToArray
        ' A SelectedValue below zero means no filter. For example, project 3 with type -1 filters
        ' by project only.
        If cbProjects.SelectedValue >= 0 Then
            d = _resourceList.Where(Function(q) q.ProjectId = cbProjects.SelectedValue).ToArray
        End If
        If cbResourceType.SelectedValue >= 0 Then
            d = d.Where(Function(q) q.TypeId = cbResourceType.SelectedValue).ToArray
        End If
        dgvPullRes.DataSource = d
    End Sub

    Private Sub AddResource(sender As Object, e As EventArgs) Handles dgvPullRes.DoubleClick, bAddRes.Click
        If dgvPullRes.CurrentRow Is Nothing Then
            Return
        End If

        Dim resName As String = dgvPullRes.CurrentRow.Cells(colPName.Name).Value
        Dim resType As String = dgvPullRes.CurrentRow.Cells(colPTypeId.Name).Value
        ' Pool entries sharing this name and type, for example one per project, are handled
        ' together.
        Dim d = _resourceList.Where(Function(q) q.Name = resName And q.TypeId = resType)
        Dim dFirst = True
        For Each row As MspResource In d
            If dFirst Then
                ' The duplicate check runs only on the first match. If the resource is already
                ' selected, the loop exits before anything reaches the holding list.
                If _resourceSelectedList.Where(Function(q) q.Name = row.Name And q.TypeId = row.TypeId).Count > 0 Then
                    MessageBox.Show("Выбраный ресурс уже добавлен.", My.Resources.strings.Ultra, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit For
                Else
                    _resourceSelectedList.Add(row)
                    dFirst = False
                End If
            End If
            ' Every match goes into the holding list, including the first, so a later removal can
            ' restore all of them to the pool.
            _resourceDelList.Add(row)
        Next
        ' Matches are removed from the pool through the holding list, so the pool stops offering
        ' this name and type.
        Dim delRows = _resourceDelList.Where(Function(q) q.Name = resName And q.TypeId = resType)
        For Each row In delRows
            _resourceList.Remove(row)
        Next

        FilterPullRes()
    End Sub

    Private Sub DelResource(sender As Object, e As EventArgs) Handles dgvCurrentRes.DoubleClick, bDelRes.Click
        ' Rows whose ProjectId is zero cannot be removed.
        If dgvCurrentRes.CurrentCell Is Nothing OrElse dgvCurrentRes.CurrentRow.Cells(colCProjectId.Name).Value = 0 Then
            Return
        End If

        Dim resName As String = dgvCurrentRes.CurrentRow.Cells(colCName.Name).Value
        Dim resType As String = dgvCurrentRes.CurrentRow.Cells(colCTypeId.Name).Value
        ' Only the first selected entry matching the name and type is removed.
        Dim d = _resourceSelectedList.Where(Function(q) q.Name = resName And q.TypeId = resType)
        If d.Count = 0 Then
            Return
        End If
        Dim r = d.First
        _resourceSelectedList.Remove(r)

        ' Held entries return to the pool first. They are then dropped from the holding list
        ' through the pool query, which leaves the two lists disjoint.
        Dim accRes = _resourceDelList.Where(Function(q) q.Name = resName And q.TypeId = resType)
        For Each row In accRes
            _resourceList.Add(row)
        Next
        Dim delRows = _resourceList.Where(Function(q) q.Name = resName And q.TypeId = resType)
        For Each row In delRows
            _resourceDelList.Remove(row)
        Next

        FilterPullRes()
    End Sub

    Private Sub tsbCancel_Click(sender As Object, e As EventArgs) Handles tsbCancel.Click
        Me.Close()
    End Sub

    Private Sub tsbSave_Click(sender As Object, e As EventArgs) Handles tsbSave.Click
        ' Only entries taken from the pool with a positive ProjectId are written. Each is added by
        ' name, and its type is then set on the new resource.
        Dim newRes = _resourceSelectedList.Where(Function(q) q.ProjectId > 0)
        If newRes.Count > 0 Then
            For Each row In newRes
                PPInterop.application.ActiveProject.Resources.Add(row.Name).Type = row.TypeId
            Next
        End If
        Me.Close()
	End Sub

    Private _projectList As BindingList(Of MspProjects) = New BindingList(Of MspProjects)
    Private _resourceList As BindingList(Of MspResource) = New BindingList(Of MspResource)
    ''' <summary>
    ''' Holds the pool entries taken out by AddResource until DelResource returns them.
    ''' </summary>
    Private _resourceDelList As BindingList(Of MspResource) = New BindingList(Of MspResource)
    Private _resourceSelectedList As BindingList(Of MspResource) = New BindingList(Of MspResource)
End Class
